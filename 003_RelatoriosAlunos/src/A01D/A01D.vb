' Builds a Telerik report that takes a single Formula object as its data source; Construtor is a
' separate class holding only string properties.
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.A01D
Partial Public Class RelatorioA01D
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
		' Comes after InitializeComponent, so it receives the report with its designer-built items
		' already created.
		Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
    End Sub

End Class

Public Class Construtor
	Public Property NomeCurso As String
	Public Property AnoLetivo As String
	Public Property Ano As String
	Public Property Turma As String
	Public Property Periodo As String
	Public Property NomeEscola As String
	Public Property IDRelatorio As String
End Class
End Namespace
