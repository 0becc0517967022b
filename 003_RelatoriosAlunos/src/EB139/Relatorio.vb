' Builds the report with shared settings, then binds a Formula item as its data source.
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.EB139
Partial Public Class Relatorio

    Public Sub New()
        InitializeComponent()
        SetDadosComuns(Me) 'comuns para todos os relatorios
    End Sub

    Public Sub SetToReport(item As Formula)

        Me.DataSource = item

    End Sub
End Class
End Namespace
