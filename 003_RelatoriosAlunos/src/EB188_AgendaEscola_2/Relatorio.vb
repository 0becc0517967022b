' Telerik report that builds its designer layout and shared parts in the constructor, then takes a
' Formula list as its data.
Namespace Relatorios.Alunos.EB188_AgendaEscola_2
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me) 'rodapé e cabeça	
    End Sub

    Public Sub SetToReport(ByVal item As List(Of Formula))
        ' Binds the given list as the report's data source, replacing any earlier one.
        DataSource = item
    End Sub
End Class
End Namespace
