' Declares the Telerik report's items as private WithEvents fields: a detail section, a page
' header, two tables, an object data source and seventeen numbered text boxes.
Namespace Relatorios.Alunos
Partial Public Class Subreport_EB077
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents allows methods of this class to handle these items' events through Handles
    ''' clauses, and Private keeps them out of reach of other classes.
    ''' </summary>
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Private WithEvents Table1 As Telerik.Reporting.Table
    ''' <summary>
    ''' A Telerik ObjectDataSource supplies report items with data taken from an object's members
    ''' rather than from a database connection.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents Table3 As Telerik.Reporting.Table
    ''' <summary>
    ''' txtDisc2 to txtDisc17 extend txtDisc1's numbering, so any code that reaches them by name
    ''' must use this exact sequence.
    ''' </summary>
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc13 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc14 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc15 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17 As Telerik.Reporting.TextBox
End Class
End Namespace
