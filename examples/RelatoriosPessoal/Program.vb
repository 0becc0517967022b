Imports Relatorios.Pessoal

' The host's part: one staff report (travel allowances of a month) built from its data, and its
' text rendering.
Module Program
    Sub Main()
        ' These fields are the map's header: the school, its contacts, the month and the print
        ' line.
        Dim dados As New MapaAjudasCusto.Dados With {
            .NomeEscola = "Escola Secundária de Exemplo",
            .AnoMes = "2025/03",
            .DataImpresso = "Impresso em: 31/03/2025",
            .IDRelatorio = "MAC-2025-03",
            .MoradaEscola = "Rua da Escola, 1, 1000-001 Lisboa",
            .TelefoneEscola = "210000000",
            .EmailEscola = "secretaria@escola.example"}
        ' Each Linha is one trip. ValorTotal is given as it is, not computed.
        dados.LstDados.Add(New MapaAjudasCusto.Dados.Linha With {
            .Nome = "Ana Martins", .Datas = "03/03/2025", .LocalSaidaDestino = "Lisboa - Porto",
            .TipoDeslocacao = "Formação", .Percentagem = "100%", .ValorDiario = 50.2D, .ValorTotal = 50.2D,
            .Estado = "Aprovado", .Pagamento = "Pago"})
        ' The 50.2 total equals the daily 25.1 times the two days listed.
        dados.LstDados.Add(New MapaAjudasCusto.Dados.Linha With {
            .Nome = "Rui Sousa", .Datas = "10/03/2025 a 11/03/2025", .LocalSaidaDestino = "Lisboa - Faro",
            .TipoDeslocacao = "Visita de estudo", .Percentagem = "50%", .ValorDiario = 25.1D, .ValorTotal = 50.2D,
            .Estado = "Pendente", .Pagamento = "Por pagar"})

        ' The report takes all of Dados, header and lines, through its constructor, and
        ' TextRendering.Render returns its text for the console.
        Console.WriteLine(Telerik.Reporting.TextRendering.Render(New MapaAjudasCusto(dados)))
    End Sub
End Module
