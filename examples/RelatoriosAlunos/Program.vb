Imports Relatorios.Alunos

' The host's part: one student report (a teacher's absences record of a period) built from its
' data, and its text rendering.
Module Program
    Sub Main()
        Relatorios.Common.DadosComuns.Escola.Nome = "Escola Básica de Exemplo"
        Dim relatorio As New EB082(New EB082.Construtor With {
            .DataInicio = "01/10/2025", .DataFim = "31/10/2025", .Docente = "Ana Martins",
            .Grupo = "500", .Disciplina = "Matemática"})
        relatorio.AddSource({
            New EB082.Formula With {.NumMatricula = "1", .Nome = "Rui Sousa", .FI = 2, .FJ = 1, .NumProcesso = "1024"},
            New EB082.Formula With {.NumMatricula = "2", .Nome = "Sara Lopes", .FJ = 3, .FM = 1, .NumProcesso = "1031"}})
        Console.WriteLine(Telerik.Reporting.TextRendering.Render(relatorio))
    End Sub
End Module
