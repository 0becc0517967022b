Imports Relatorios.Common
Imports Relatorios.EFA

' The host's part: the school data every report shares, one EFA003 report (teachers and hours
' per subject) built from its data, and its text rendering.
Module Program
    Sub Main()
        DadosComuns.Escola.Nome = "Escola Secundária de Exemplo"

        Dim rpt As New EFA003(New EFA003.Construtor With {
            .Curso = "Técnico de Informática - Sistemas",
            .DataInicio = "15/09/2024",
            .DataFim = "30/06/2025",
            .Escola = "Escola Secundária de Exemplo",
            .NomeMod = "EFA003"})
        rpt.AddSource(New List(Of EFA003.Formula) From {
            New EFA003.Formula With {.Disciplina = "Português", .Professor = "Ana Martins", .Horas = 50},
            New EFA003.Formula With {.Disciplina = "Português", .Professor = "Rui Sousa", .Horas = 25},
            New EFA003.Formula With {.Disciplina = "Matemática", .Professor = "Carla Nunes", .Horas = 75}})

        Console.WriteLine(Telerik.Reporting.TextRendering.Render(rpt))
    End Sub
End Module
