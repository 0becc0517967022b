' Fills a Telerik report whose header comes from a Construtor passed to the constructor, and whose
' data comes from a Formula list given later through SetToReport.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing


Namespace Relatorios.Alunos
Partial Public Class EB076
    Inherits Telerik.Reporting.Report
    Public Sub New(dados as Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        '
        txtAnoLetivo.Value = dados.AnoLetivo
        txtIDRelatorio.Value = dados.IDRelatorio
    End Sub

    Public Sub SetToReport(ByVal item As List(Of Formula))
        ' Setting DataSource replaces any list bound before.
        Me.DataSource = item
    End Sub

	Public Class Formula
		Public Property Turma As String
		Public Property NomeDirectorTurma As String
		Public Property DiaAtendimento As String
        Public Property HorarioAtendimento As String
    End Class

    Public Class Construtor
        ''' <summary>
        ''' Defaults to the report's own code, so callers usually set only AnoLetivo.
        ''' </summary>
        Public Property IDRelatorio As String = "EB076"
        Public Property AnoLetivo As String
    End Class

End Class
End Namespace
