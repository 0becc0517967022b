Imports Relatorios.Profissional

' The host's part: the school data every report shares, one P18 report (modules each student
' still owes, by subject) built from its data, and its text rendering.
Module Program
    Sub Main()
        DadosComuns.Escola.Nome = "Escola Profissional de Exemplo"

        Dim rpt As New P18(New P18.Construtor With {
            .NomeMod = "P18",
            .AnoLetivo = "2024/2025",
            .NomeTurma = "12.º TI",
            .NomeCurso = "Técnico de Informática - Sistemas",
            .AnoInicioFim = "2022/2025"},
            New P18.Configuracao With {.AlunoPorPagina = False})
        rpt.AddSource(New List(Of P18.Formula) From {
            New P18.Formula With {.NumProcesso = 1021, .Nome = "Ana Martins", .IDDisciplina = 3, .Disciplina = "Matemática", .ModuloAtraso1 = "A5", .ModuloAtraso2 = "A7"},
            New P18.Formula With {.NumProcesso = 1021, .Nome = "Ana Martins", .IDDisciplina = 8, .Disciplina = "Física e Química", .ModuloAtraso1 = "Q3"},
            New P18.Formula With {.NumProcesso = 1034, .Nome = "Rui Sousa", .IDDisciplina = 3, .Disciplina = "Matemática", .ModuloAtraso1 = "A6"}})

        Console.WriteLine(Telerik.Reporting.TextRendering.Render(rpt))
    End Sub
End Module
