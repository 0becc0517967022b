Namespace Relatorios.Alunos
Partial Class Sub_DistribuicaoAvaliacoesPorAlunos
    Inherits Telerik.Reporting.Report

End Class
End Namespace
