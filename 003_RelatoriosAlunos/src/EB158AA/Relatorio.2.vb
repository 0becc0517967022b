' Builds a Telerik report whose constructor applies shared settings and shows the given ID, while
' SetToReport binds a Formula item and its presence lines.
Namespace Relatorios.Alunos.EB158AA
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox

    Public Sub New(ByVal IDRelatorio As String)
        Me.InitializeComponent()

        Call Utils.SetDadosComuns(Me)

        Me.TextBox24.Value = IDRelatorio
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
        ' The table is bound to its own collection apart from the report's data source.
        Me.Table1.DataSource = item.LinhasPresenca
        Me.txtAnoMEs.Value = item.Mes_Ano
    End Sub

End Class
End Namespace
