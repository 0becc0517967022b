' Declares the pieces of a Telerik report as private fields: a page header, report header, detail
' and page footer section, one picture box and a set of text boxes. Each is held WithEvents, so
' any method of the class can bind to its events with a Handles clause, and reassigning a field
' moves those bindings to the new object.
Imports MilaLia.Core
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos.SEC007_SemASESemRep
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Page header and footer sections repeat on every rendered page, while the detail section
    ''' repeats once per data row.
    ''' </summary>
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Picture box field; until it is assigned it is Nothing.
    ''' </summary>
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The numbers in these text box names are neither contiguous nor in layout order, because each
    ''' control's position comes from its own Location, not from where its field is declared.
    ''' </summary>
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The report header prints only once, at the start of the report, unlike the page header
    ''' above.
    ''' </summary>
    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox132 As Telerik.Reporting.TextBox
    Private WithEvents TextBox161 As Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Telerik.Reporting.TextBox
    Private WithEvents TextBox45 As Telerik.Reporting.TextBox
    Private WithEvents TextBox163 As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox
    Private WithEvents TextBox39 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Last declared control.
    ''' </summary>
    Private WithEvents TextBox134 As Telerik.Reporting.TextBox
End Class
End Namespace
