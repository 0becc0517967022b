Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
