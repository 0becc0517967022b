' Fills a Telerik report's header fields from a Construtor settings object and binds its detail
' rows to Formula records, given either as typed items or as a DataTable. Construct it with the
' header settings, then call AddSource before rendering.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions.Data

Partial Public Class P28

    Public Sub New(dados As Construtor)

        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtNomeMod.Value = dados.NomeMod
        ' Joins the two values with a spaced dash, so values A and B become "A - B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma


        ' All three text boxes follow the same flag, so they are shown or hidden together.
        TextBox80.Visible = dados.MostraDataImpressao
        TextBox79.Visible = dados.MostraDataImpressao
        TextBox78.Visible = dados.MostraDataImpressao
    End Sub
    Public Overloads Sub AddSource(items As IEnumerable(Of Formula))

        DataSource = items
    End Sub
    Public Overloads Sub AddSource(source As DataTable)
        ' ToTypedList converts the rows to Formula objects, which then go through the typed
        ' overload, so both overloads set DataSource the same way.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property NomeTurma As String
        Public Property MostraDataImpressao As Boolean
    End Class
    Public Class Formula
        Public Property Docente As String
        Public Property Disciplina As String
        Public Property Turma As String
        Public Property Data As DateTime
        Public Property NumSumario As String
        Public Property Tempo As String
        Public Property NumModulo As String
        Public Property TextoSumario As String
        Public Property FaltasAlunos As String
    End Class
End Class
