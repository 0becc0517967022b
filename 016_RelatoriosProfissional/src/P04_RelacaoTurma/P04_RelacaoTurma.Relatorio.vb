Namespace P04_RelacaoTurma
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
