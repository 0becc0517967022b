' Subreport of EB135a (no file held it): QUADRO 2, the failure and the quality of success of each
' subject, one line for each subject with the rows of RelatorioEB135_RFP's AnaliseInsucesso, a
' plain layout.
Namespace Relatorios.Alunos
Public Class Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina
    Inherits Telerik.Reporting.Report

    Public Class Formula
        Public Property Analises As New List(Of RelatorioEB135_RFP.Formula.AnaliseInsucesso)
    End Class

    Public Sub New()
        Dim tabela As New Telerik.Reporting.Table With {.Name = "tabelaAnalises"}
        tabela.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Analises"))
        LayoutSimples.Colunas(tabela, {"Disciplina", "NumeroInsucesso", "PercentagemInsucesso", "NumeroSucesso", "PercentagemSucesso"},
                              Function(campo) If(campo = "NumeroInsucesso", "Insucesso ({Fields.Insucesso})", If(campo = "NumeroSucesso", "Sucesso ({Fields.Sucesso})", "")))
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        detail.Items.Add(tabela)
        Items.Add(detail)
    End Sub

    Public Sub SetToSubReport(item As Formula)
        DataSource = item
    End Sub
End Class
End Namespace
