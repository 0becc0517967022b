Namespace Relatorios.Alunos
Partial Class S003_Sub_Alineas
    Inherits Telerik.Reporting.Report

End Class
End Namespace
