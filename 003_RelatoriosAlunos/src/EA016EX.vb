Namespace Relatorios.Alunos
Partial Public Class EA016EX
    Inherits Telerik.Reporting.Report
End Class
End Namespace
