' Footer subreport of EB186 for the first cycle (no file held it): the attendance and assessment
' of years 1 to 3 and of year 4, the transfers between schools, the transition to the second
' cycle and the observations, a plain layout.
Namespace Relatorios.Alunos.EB186_footer2
Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Dim tabelas = {
            Tuple.Create("AvaliacaoFrequencia1_2_3_AnosEscolaridade", {"AnoLetivo", "AnoEscolaridade", "DataMatricula_RenovacaoMatricula", "Turma", "ProfTitularTurma", "NumPresencas", "Faltas_Total", "Faltas_Injusti", "ResultadoFinal", "Data", "Diretor"}),
            Tuple.Create("ListaAValiacoesFrequencia4anoEscolaridade", {"Disciplina", "Ano", "Turma", "Num", "P1", "P2", "P3", "CP", "CF", "NumPresencas", "Faltas_total", "Faltas_injust", "ResultadoFinal", "Data", "ProfTitularTurma", "Diretor"}),
            Tuple.Create("TransferenciasEntreEstabelecimento", {"j", "data", "anoletivo", "localidade"})}
        For i = 0 To tabelas.Length - 1
            Dim tabela As New Telerik.Reporting.Table With {.Name = "tabela" & tabelas(i).Item1, .Top = Telerik.Reporting.Drawing.Unit.Cm(i)}
            tabela.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields." & tabelas(i).Item1))
            LayoutSimples.Colunas(tabela, tabelas(i).Item2)
            detail.Items.Add(tabela)
        Next
        For Each campo In {"Transicao_para_2ciclo_j", "Transicao_para_2ciclo_data", "Transicao_para_2ciclo_k", "Observacoes"}
            detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txt" & campo, .Value = "= Fields." & campo, .Top = Telerik.Reporting.Drawing.Unit.Cm(3)})
        Next
        Items.Add(detail)
    End Sub

    Public Sub SetToReport(item As Formula)
        DataSource = item
    End Sub
End Class
End Namespace
