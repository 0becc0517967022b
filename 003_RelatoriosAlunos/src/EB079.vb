' Declares the elements of a Telerik report class: text boxes, one shape and an object data
' source, all declared WithEvents so that methods can handle their events through Handles clauses,
' plus a private configuration value.
Namespace Relatorios.Alunos
Partial Public Class EB079
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Friend fields can be reached from anywhere in the same assembly, so other code in the
    ''' project can set these text boxes directly.
    ''' </summary>
    Friend WithEvents txtAbcense58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents txtAbcense65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents txtAbcense68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents txtAbcense70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents txtAbcense74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents txtAbcense77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The only non-text element here, drawn as a graphic.
    ''' </summary>
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' An ObjectDataSource supplies report data from an object's member instead of a database
    ''' query.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' Private and not WithEvents, so only this class can reach it and it has no event handlers.
    ''' </summary>
    Private ReportConfig As Configuracao

End Class

End Namespace
