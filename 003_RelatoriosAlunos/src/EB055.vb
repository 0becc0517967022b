' Builds a Telerik report from Formula rows. The constructor copies the academic year and report
' ID from a Construtor into text boxes. Callers then queue rows with AddSource, and SetToReport
' must run afterwards to bind the collected list as the report's DataSource.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EB055
    Public Class Formula
        Public Property Docente As String
        Public Property Data As String
        Public Property NumSumario As Integer
        Public Property Tempo As String
        Public Property TextoSumario As String
        Public Property Disciplina As String
        Public Property FaltasAlunos As String
    End Class

    Public Class Construtor
        ''' <summary>
        ''' Defaults to "EB055", so callers only need to set AnoLetivo.
        ''' </summary>
        Public Property IDRelatorio As String = "EB055"
        Public Property AnoLetivo As String
    End Class

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtIDRelatorio.Value = dados.IDRelatorio
    End Sub

    Private Property ListaSource As New List(Of Relatorios.Alunos.EB055.Formula)

    Public Sub AddSource(ByVal source As Relatorios.Alunos.EB055.Formula)
        ListaSource.Add(source)
    End Sub

    Public Sub SetToReport()
        DataSource = ListaSource
    End Sub
End Class
End Namespace
