' Subreport of EB135a (no file held it): QUADRO 1, the distribution of the grades of each subject,
' one line for each subject with the rows of RelatorioEB135_RFP's DistribuicaoAvaliacaoPDisciplina,
' the grade columns headed by Cabecalho, a plain layout.
Namespace Relatorios.Alunos
Public Class Sub_DistribuicaoAvaliacoesPorDisciplina
    Inherits Telerik.Reporting.Report

    Public Class Formula
        Public Property Avaliacoes As New List(Of RelatorioEB135_RFP.Formula.DistribuicaoAvaliacaoPDisciplina)
    End Class

    Public Class Cabecalho
        Public Property Classificacao1 As String = "--"
        Public Property Classificacao2 As String = "--"
        Public Property Classificacao3 As String = "--"
        Public Property Classificacao4 As String = "--"
        Public Property Classificacao5 As String = "--"
    End Class

    Private ReadOnly tabela As New Telerik.Reporting.Table With {.Name = "tabelaAvaliacoes"}

    Public Sub New()
        tabela.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Avaliacoes"))
        LayoutSimples.Colunas(tabela, {"Disciplina", "Classif1", "Classif2", "Classif3", "Classif4", "Classif5", "ClassifM", "AulasP", "AulasD", "FaltasD", "Percentagem"})
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        detail.Items.Add(tabela)
        Items.Add(detail)
    End Sub

    ''' <summary>
    ''' isPrimeiroCiclo is taken as the callers pass it; the plain layout is the same for every cycle.
    ''' </summary>
    Public Sub SetToSubReport(item As Formula, isPrimeiroCiclo As Boolean)
        DataSource = item
    End Sub

    Public Sub SetToCabecalho(item As Cabecalho)
        If item Is Nothing Then Exit Sub
        Dim titulos = {item.Classificacao1, item.Classificacao2, item.Classificacao3, item.Classificacao4, item.Classificacao5}
        For i = 0 To 4
            DirectCast(tabela.ColumnGroups(i + 1).ReportItem, Telerik.Reporting.TextBox).Value = titulos(i)
        Next
    End Sub
End Class
End Namespace
