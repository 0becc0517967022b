Namespace Relatorios.Alunos
Partial Class EB067_HLT
    Inherits Telerik.Reporting.Report
End Class
End Namespace
