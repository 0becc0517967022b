' Declares Telerik report text boxes as private fields of a partial report class, so the class's
' code can reach each box by name.
Namespace Relatorios.Alunos
Partial Public Class Subreport_P004
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Each field is declared WithEvents, so a method of this class can handle a box's events
    ''' through a Handles clause, and assigning a new object to the field moves those handlers to
    ''' it.
    ''' </summary>
    Private WithEvents txtDisc15_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc18_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc22_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc23_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc24_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc26_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc27_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc28_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc25_3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc1_3 As Telerik.Reporting.TextBox
End Class
End Namespace
