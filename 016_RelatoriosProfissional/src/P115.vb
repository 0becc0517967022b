' Builds a Telerik report whose header text comes from a Construtor object passed to the
' constructor, and whose detail rows are Formula records supplied afterwards through AddSource.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P115
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        InitializeComponent()

        ' Runs after InitializeComponent so the designer controls exist before shared data and
        ' header fields are set.
        Utils.SetDadosComuns(Me)

        ' Joins course and period with a dash, e.g. "Math" and "A/B" give "Math - A/B".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)

        txtNomeMod.Value = dados.NomeMod
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma

    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table to Formula items and reuses the enumerable overload.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Class Construtor
        Public Property MostraLicenciamento() As Boolean
        Public Property NomeMod() As String
        Public Property AnoLetivo() As String
        Public Property NomeTurma() As String
        Public Property NomeCurso() As String
        Public Property AnoInicioFim() As String
    End Class

    Public Class Formula
        Public Property Processo() As Integer
        Public Property Aluno() As String
        Public Property Projeto() As String
        Public Property ProfAcompanhante() As String
    End Class

End Class
