' Fills a report whose header fields are set once from a Construtor object and whose rows come
' from Formula items. The constructor sets the headers, and AddSource then makes the items the
' report's DataSource; the DataTable overload converts rows to Formula first.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P35

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        'Aqui Seta os valores que nao mudam por aluno
        txtNomeMod.Value = dados.NomeMod

        ' Joins the course name and year range with a dash, so "A" and "B" give "A - B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Shared Function TemDados(ByVal source As String) As String
        ' "0" returns "", and VB compares Nothing to a string as empty, so Nothing and "" also
        ' return ""; any other text is returned unchanged.
        If source = "0" Or source = Nothing Then
            Return ""
        End If
        Return source
    End Function


#Region "Construtores"

    Public Class Construtor
        Public Sub New()
            'Construtor para inicializar valores

        End Sub
        'Dados constantes que nao mudam por página'
        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String

    End Class


    Public Class Formula
        Public Property NomeAluno As String
        Public Property Disciplina As String
        Public Property TotalModConcluidos As String
        Public Property TotalModAtrase As String
        Public Property MediaModConcluidos As String
        Public Property ModClassificacao As String
    End Class

#End Region

End Class
