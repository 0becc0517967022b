Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalSemAlineas
    Inherits Telerik.Reporting.Report

End Class
End Namespace
