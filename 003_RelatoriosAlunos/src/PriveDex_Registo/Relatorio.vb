' Binds the report to a list of Formula rows and embeds a second, separately filled Relatorio as
' its subreport.
Namespace Relatorios.Alunos.PriveDex_Registo
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetToReport(item As List(Of Formula), dados As List(Of Relatorios.Alunos.PriveDex_Registo_SubPerguntas.Formula))
        DataSource = item

        ' InstanceReportSource hands SubReport1 the already-populated report object itself, so the
        ' data set through SetToReport is kept.
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()

        Dim relatorioSubPerguntas As New Relatorios.Alunos.PriveDex_Registo_SubPerguntas.Relatorio()
        relatorioSubPerguntas.SetToReport(dados)
        instanceReportSource.ReportDocument = relatorioSubPerguntas
        Me.SubReport1.ReportSource = instanceReportSource

    End Sub
End Class
End Namespace
