Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalAlineasPat
    Inherits Telerik.Reporting.Report

End Class
End Namespace
