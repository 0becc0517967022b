Namespace Relatorios.Alunos.S22SubRpt
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
