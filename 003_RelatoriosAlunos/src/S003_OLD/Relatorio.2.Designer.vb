Namespace Relatorios.Alunos.S003_OLD
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
