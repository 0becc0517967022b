Namespace Relatorios.Alunos
Partial Public Class EA12
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods of this class subscribe to these controls through Handles clauses.
    ''' Assigning a new instance to such a field moves those handlers to the new object, so a
    ''' control must be in its field before any event meant to be handled here is raised.
    ''' </summary>
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The detail section is rendered once for each data item the report's data source yields, so
    ''' any item placed in it repeats per record; when the source yields no items, no detail rows
    ''' are produced.
    ''' </summary>
    Private WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Page header and footer sections are rendered on every page of the output, unlike the report
    ''' header declared below, which is rendered only once, before the first detail row.
    ''' </summary>
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' An ObjectDataSource lets the report take its records from a .NET object or method rather
    ''' than from a database connection; report items then read the current record's fields through
    ''' expressions.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' The numbers in these TextBox names are not in order or contiguous, so a name says nothing
    ''' about where a box sits or what it shows; identify a box by the section it belongs to and its
    ''' Value before changing it.
    ''' </summary>
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox61 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents TextBox55 As Telerik.Reporting.TextBox
    Private WithEvents TextBox54 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Shape only draws lines or outlines and carries no value or data binding, so changing one
    ''' affects layout alone.
    ''' </summary>
    Private WithEvents Shape3 As Telerik.Reporting.Shape
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox45 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox
    Private WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    Private WithEvents TextBox78 As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents TextBox76 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A SubReport item renders another report inside this one; the nested report is processed each
    ''' time its containing section is rendered, so inside the detail section it would run once per
    ''' record.
    ''' </summary>
    Private WithEvents SubEB107 As Telerik.Reporting.SubReport
    ''' <summary>
    ''' The field is typed as EA107 rather than as a base report type, so members specific to EA107
    ''' are reachable without a cast.
    ''' </summary>
    Private WithEvents EA107 As EA107
    Private WithEvents Shape6 As Telerik.Reporting.Shape
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    ''' <summary>
    ''' A TextBox Value is either literal text or an expression starting with "=", which is
    ''' evaluated each time the box is rendered, so the same box can show different text on each
    ''' page or record.
    ''' </summary>
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Panel groups child items, whose positions are measured from the panel's corner; hiding or
    ''' moving the panel hides or moves every item inside it together.
    ''' </summary>
    Private WithEvents pnlObs As Telerik.Reporting.Panel
End Class
End Namespace
