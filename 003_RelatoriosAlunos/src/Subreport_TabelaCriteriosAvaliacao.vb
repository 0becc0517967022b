' Subreport of EB208_CriteriosAvaliacao and Subreport_CriteriosAvaliacao (no file held it): the
' assessment criteria of one subject (and module), one line for each criterion with its domain,
' instrument, dates and weights, a plain layout.
Namespace Relatorios.Alunos
Public Class Subreport_TabelaCriteriosAvaliacao
    Inherits Telerik.Reporting.Report

    Public Sub New()
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txtDisciplina", .Value = "= Fields.Disciplina"})
        detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txtModulo", .Value = "= Fields.Modulo"})
        Dim tabela As New Telerik.Reporting.Table With {.Name = "tabelaCriterios", .Top = Telerik.Reporting.Drawing.Unit.Cm(0.5R)}
        tabela.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Criterios"))
        LayoutSimples.Colunas(tabela, {"Dominio", "InstrumentoDeAvaliacao", "IntervaloDeDatas", "Peso1", "Peso2", "Peso3", "Peso4"})
        detail.Items.Add(tabela)
        Items.Add(detail)
    End Sub

    Public Sub SetToReport(dados As EB208_CriteriosAvaliacao.Dados)
        DataSource = dados
    End Sub
End Class
End Namespace
