Imports System.Drawing

Namespace Relatorios.Alunos
Public Class RelatorioComDadosExamplo

    Private layoutRelatorio As New RelatorioCaraterizacaoTurmas.LayoutReport
    Private GrupoObjetos As New List(Of RelatorioCaraterizacaoTurmas.CaraterizacaoTurmas_DataSource)

    Public Function DadosExemplo() As Byte()


        Dim logotipo As Image = My.Resources.MinisterioEducacao


        Dim dados As New RelatorioCaraterizacaoTurmas.CaraterizacaoTurmas_DataSource
        layoutRelatorio = New RelatorioCaraterizacaoTurmas.LayoutReport
        GrupoObjetos = New List(Of RelatorioCaraterizacaoTurmas.CaraterizacaoTurmas_DataSource)
        Exemplo_preencheObjeto1()

        ' Isto tem de ser repetido para cada escola caso existam varias dentro do mesmo objeto

        With layoutRelatorio
            .DadosTitulo.Add(New RelatorioCaraterizacaoTurmas.LayoutReport.titulo With {.localizacao = "C"c, .titulo = "Caraterização Turmas"})
            .Agrupamento = "Agrupamento de Escolas de JalleDor"
            .Morada = "Rua Principal, 1 - 1000-000 LOCALIDADE"
            .NomeRelatorio = "EB156" 'nome do relatório
            .orientacaoFolha = False
            .Ano = "10213213213213213213213"
            .Turma = "Turmas de vila cova de perrinho" 'turma 
            .AnoLetivo = "1900 e antigamente"
            .Escola = "Escola XXXXXXXXXXXX WWWWWWWWWWWWW QQQQQQQQQQQQQQ"

        End With


        ' Isto tem de ser repetido para para cada escola caso existam varias dentro do mesmo objeto
        Dim contato As New RelatorioCaraterizacaoTurmas.LayoutReport.TodosContatos
        contato.telefone = "200000001"
        contato.email = "secretaria.info@escola.example"
        contato.fax = "200000002"
        layoutRelatorio.Contatos.Add(contato)

        ' Apresentar resultado
        ' Desenhar
        Dim DesenharCaraterizacao As New RelatorioCaraterizacaoTurmas.AdicionarItemCaraterizacao
        Return layoutRelatorio.LayoutRepor(DesenharCaraterizacao.GerarRelatorio(GrupoObjetos, layoutRelatorio.orientacaoFolha), layoutRelatorio, False)

    End Function

    ' Exemplo de preenchoemtno de objcto com dados
    Private Sub Exemplo_preencheObjeto1()


        Dim grupoCaraterizacao As New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao
        Dim dadosTurma As New RelatorioCaraterizacaoTurmas.CaraterizacaoTurmas_DataSource
        dadosTurma.Ordem = 1
        dadosTurma.Titulo = " Turma 9ºC"


        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "Feminino", .Valor = "17"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "Masculino", .Valor = "11"})
        grupoCaraterizacao.Total = "28"
        grupoCaraterizacao.ExibirTotal = True
        grupoCaraterizacao.Titulo = "Distribuição por Género"
        dadosTurma.Itens.Add(grupoCaraterizacao)

        grupoCaraterizacao = New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "0", .Valor = "28"})
        grupoCaraterizacao.Total = "28"
        grupoCaraterizacao.ExibirTotal = True
        grupoCaraterizacao.Titulo = "Retenções"
        dadosTurma.Itens.Add(grupoCaraterizacao)


        grupoCaraterizacao = New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "Trabalhador por conta própria sem despesas ou filhos", .Valor = "2"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "1234567890123456789012345678901234567890", .Valor = "1"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "Desempregado", .Valor = "1"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "CNfdsrerewrc rwewcrcewr rewrexwercwer", .Valor = "24"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "CNfdsrerewrc rwewcrcewr rewrexwercwer", .Valor = "24"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "CNfdsrerewrc rwewcrcewr rewrexwercwer", .Valor = "24"})


        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "CNfdsrerewrc rwewcrcewr rewrexwercwer", .Valor = "24"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "CNfdsrerewrc rwewcrcewr rewrexwercwer", .Valor = "24"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "CNfdsrerewrc rwewcrcewr rewrexwercwer", .Valor = "24"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "CNfdsrerewrc rwewcrcewr rewrexwercwer", .Valor = "24"})


        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "FRA", .Valor = "24"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "FRA", .Valor = "24"})
        grupoCaraterizacao.Total = "28"
        grupoCaraterizacao.ExibirTotal = True
        grupoCaraterizacao.Titulo = "Distribuição por nacionalidade"
        dadosTurma.Itens.Add(grupoCaraterizacao)


        grupoCaraterizacao = New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "13", .Valor = "5"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "14", .Valor = "17"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "15", .Valor = "3"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "16", .Valor = "1"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "17", .Valor = "2"})

        grupoCaraterizacao.Total = "28"
        grupoCaraterizacao.Media = 14.2
        grupoCaraterizacao.ExibirTotal = True
        grupoCaraterizacao.Titulo = "Distribuição por idade"
        dadosTurma.Itens.Add(grupoCaraterizacao)

        grupoCaraterizacao = New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "A", .Valor = "8"})
        grupoCaraterizacao.Opcoes.Add(New RelatorioCaraterizacaoTurmas.CategoriaCaraterizacao.OpcaoCaraterizacao With {.Designacao = "B", .Valor = "5"})

        grupoCaraterizacao.Total = "13"
        grupoCaraterizacao.Titulo = "Ase"
        grupoCaraterizacao.ExibirTotal = True
        dadosTurma.Itens.Add(grupoCaraterizacao)


        ' depois de todas as turmas/escolas estarem preenchidas
        GrupoObjetos.Add(dadosTurma)

    End Sub
End Class
End Namespace
