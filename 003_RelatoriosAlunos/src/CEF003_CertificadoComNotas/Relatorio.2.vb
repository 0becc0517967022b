' Adds one text box field to the partial Telerik report class.
Namespace Relatorios.Alunos.CEF003_CertificadoComNotas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets Handles clauses bind its events.
    ''' </summary>
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
End Class
End Namespace
