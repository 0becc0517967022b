Namespace Relatorios.Alunos
Partial Class S003_Sub_SemAlineas
    Inherits Telerik.Reporting.Report

End Class
End Namespace
