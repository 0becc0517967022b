' Subreport of EB165 (no file held it): one line for each row of module grades it is given, with
' the six subject slots of the row, a plain layout.
Namespace Relatorios.Alunos
Public Class DetalhesNotas1
    Inherits Telerik.Reporting.Report

    Public Class Formula
        Inherits DetalhesNotas2.Formula
    End Class

    Public Sub New()
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Dim tabela As New Telerik.Reporting.Table With {.Name = "tabela"}
        LayoutSimples.Colunas(tabela, Enumerable.Range(1, 6).SelectMany(Function(i) {"Disciplina_" & i, "NIF_Disc" & i, "NumModulo_Disc" & i, "ClassificacaoModulo_Disc" & i, "DataModulo_Disc" & i}))
        detail.Items.Add(tabela)
        Items.Add(detail)
    End Sub
End Class
End Namespace
