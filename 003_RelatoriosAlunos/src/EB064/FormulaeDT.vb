' Telerik report class whose constructor only calls InitializeComponent.
Namespace Relatorios.Alunos.EB064
Partial Public Class FormulaeDT
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
