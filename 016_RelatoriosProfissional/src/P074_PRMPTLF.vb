' Fills a report's header fields from a Construtor and binds its detail rows to a list of Source
' objects. The constructor stores the Configuracao, and each AddSource call pairs every incoming
' Formula with that same configuration before appending it. The DataTable overload converts rows
' to Formula and delegates to the list overload. DataSource is reassigned to the whole accumulated
' list on each call.
Imports MilaLia.Core.Extensions.StringExt
Imports MilaLia.Core.Extensions.Data
Partial Public Class P074_PRMPTLF

    Public Class Formula
        Public Property Processo As String
        Public Property Nome As String
        Public Property Livro As String
        Public Property Classificacao As String
        Public Property Folha As String
        Public Property Aprovado As String

    End Class

    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class

    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Class Construtor
        Public Property NomeModulo As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeDisciplina As String
        Public Property Professor As String
        Public Property DiretorCurso As String
        Public Property DiretorTurma As String
        Public Property CargoDireccao As String
        Public Property NomeMod As String
    End Class

    Private ReadOnly ReportConfigs As Configuracao

    Sub New(dados As Construtor, conf As Configuracao)

        InitializeComponent()

        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtCargoDireccao.Value = dados.CargoDireccao
        txtDiretorCurso.Value = dados.DiretorCurso
        txtDiretorTurma.Value = dados.DiretorTurma
        ' Course name and year range share one field, e.g. "Curso A" and "1-3" give "Curso A -
        ' 1-3".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        txtProfessor.Value = dados.Professor
        txtNomeTurma.Value = dados.NomeTurma
        txtNomeDisciplina.Value = dados.NomeDisciplina
        txtNomeModulo.Value = dados.NomeModulo

        ReportConfigs = conf

    End Sub


    ''' <summary>
    ''' Never cleared, so a second AddSource call adds to the rows already bound rather than
    ''' replacing them.
    ''' </summary>
    Private MySource As New List(Of Source)

    Public Sub AddSource(items As IEnumerable(Of Formula))

        For Each item As Formula In items

            ' Every row points to the same Configuracao object, so the report can read Conf from
            ' any row.
            MySource.Add(New Source With {
                .Conf = ReportConfigs,
                .Data = item
            })

        Next

        DataSource = MySource

    End Sub

    Public Sub AddSource(source As DataTable)

        AddSource(source.ToTypedList(Of Formula))

    End Sub

End Class
