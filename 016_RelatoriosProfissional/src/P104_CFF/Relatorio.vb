' Declares a Telerik report class made of sections, text boxes, shapes and an object data source,
' each kept in a Friend WithEvents field. Friend lets code in the same assembly reach these items,
' and WithEvents keeps any Handles-clause event handlers attached when a field is given a new
' object. When the report is processed, Telerik lays the sections out in a fixed order: report
' header once, page header on each page, group header, one detail band per data row, group footer,
' page footer, and report footer last. Every field is Nothing until an object is assigned, so the
' items must be created and placed into their sections before the report runs. A private List(Of
' Formula) sits alongside the layout fields.
Namespace P104_CFF
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Items in the page header are repeated at the top of every rendered page, so values placed
    ''' here appear once per page rather than once per row.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    ''' <summary>
    ''' The detail section is rendered once for each record the report's data source yields; if the
    ''' source returns no records, this band produces no output.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    ''' <summary>
    ''' The page footer repeats at the bottom of every page, which makes it the usual place for
    ''' page-level text such as page numbers.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    ''' <summary>
    ''' Text boxes show either fixed text or a Telerik expression evaluated for the current data
    ''' context. A box in the detail band is evaluated per row, while one in a header or footer sees
    ''' that section's scope.
    ''' </summary>
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' An ObjectDataSource supplies data from a .NET object or method instead of a database query,
    ''' and its results drive how many times the detail band repeats. If it is not assigned as the
    ''' report's data source, field expressions in the text boxes have nothing to bind to.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This field begins a series numbered txtMes1 through txtMes11 whose declarations are
    ''' interleaved with other text boxes. Since the numbering is regular, code that sets or reads
    ''' them must name each field, because Visual Basic offers no indexed access to separately
    ''' declared fields.
    ''' </summary>
    Friend WithEvents txtMes1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes3 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes5 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes6 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes7 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes9 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes10 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox

    Friend WithEvents txtMes11 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox135 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox140 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The report header renders once, before the first page header's content on the first page, so
    ''' its content appears a single time per report.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

    ''' <summary>
    ''' A group header is emitted each time the grouping value changes between consecutive records,
    ''' so the data must arrive in an order that keeps each group's records together, or the same
    ''' group will appear more than once.
    ''' </summary>
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection

    ''' <summary>
    ''' The group footer closes each group and is where aggregates over that group's records are
    ''' evaluated; it is rendered even for a group with a single record.
    ''' </summary>
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection

    ''' <summary>
    ''' The report footer renders once after all detail and group output, which is where totals over
    ''' every record are evaluated.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection

    ''' <summary>
    ''' Shapes draw lines or simple figures and carry no data binding, so they are affected only by
    ''' their section's repetition rules.
    ''' </summary>
    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    Friend WithEvents Shape1 As Telerik.Reporting.Shape

    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Being Private, this list can be reached only from inside Relatorio, unlike the Friend layout
    ''' fields. Until it is assigned it holds Nothing, so any enumeration of it before assignment
    ''' throws NullReferenceException.
    ''' </summary>
    Private Source As List(Of Formula)

End Class
End Namespace
