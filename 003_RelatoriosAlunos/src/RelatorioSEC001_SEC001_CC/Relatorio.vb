' Declares six Telerik text box fields on a partial report class that derives from
' Telerik.Reporting.Report.
Namespace Relatorios.Alunos.RelatorioSEC001_SEC001_CC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods of this class handle these text boxes' events through Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
End Class
End Namespace
