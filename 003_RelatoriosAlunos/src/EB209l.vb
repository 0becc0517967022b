' Builds a student report from a Construtor for header fields and Formula items for detail rows.
' The constructor fills the header text boxes, applies the Configuracao settings and keeps the
' configuration. AddSource wraps each Formula in a Source carrying that configuration and binds
' the growing list as the data source, so rows must be added after construction.
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB209l
    Inherits Telerik.Reporting.Report


    Public Sub New(dados As Construtor, conf As Configuracao)

        InitializeComponent()

        SetDadosComuns(Me)

        ' Joins year and period with a hyphen, e.g. AnoLetivo "A" and Periodo "2" give "A-2".
        txtAnoLetivoPeriodo.Value = "{0}-{1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        txtNProcesso.Value = dados.NProcesso
        txtNivel.Value = dados.Nivel
        txtNomeAluno.Value = dados.NomeAluno
        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtTurma.Value = dados.Turma
        lblNumeroAluno.Value = conf.NumeroAluno.GetDescription()

        ' A blank level hides both txtNivel and TextBox15.
        If String.IsNullOrWhiteSpace(dados.Nivel) Then
            txtNivel.Visible = False
            TextBox15.Visible = False
        End If

        ' Set here because every Source that AddSource builds later copies this reference.
        ReportConfigs = conf

        ' FirstDetail keeps each group header with its first detail row; None allows a break
        ' anywhere.
        If conf.DisciplinaNaMesmaPagina Then
            GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.FirstDetail
        Else
            GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.None
        End If
        ReportHeaderSection1.Visible = conf.MostraMorada

    End Sub

    Public Class Construtor
        Public Property IDRelatorio As String = "EB209l"
        Public Property EncEducacao As String
        Public Property MoradaEE As String
        Public Property LocalidadeEE As String
        Public Property CodigoPostalEE As String
        Public Property Periodo As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeAluno As String
        Public Property NProcesso As String
        Public Property Nivel As String
    End Class

    Public Class Configuracao
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property NumeroAluno As Enums.NumeroAluno = Enums.NumeroAluno.Processo
        Public Property MostraMorada As Boolean = True
    End Class

    Private ReadOnly ReportConfigs As Configuracao
    Private MySource As New List(Of Source)

    ''' <summary>
    ''' Rows accumulate: each call appends to MySource and rebinds the whole list, so two calls show
    ''' both batches.
    ''' </summary>
    Sub AddSource(items As IEnumerable(Of Formula))

        For Each item In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next

        DataSource = MySource

    End Sub

    Sub AddSource(source As DataTable)

        ' Converts the table rows to Formula objects and reuses the list overload.
        AddSource(source.ToTypedList(Of EB209l.Formula))

    End Sub

    Public Class Formula
        Dim _Observacoes As String
        ''' <summary>
        ''' The setter stores the ToHtml result, and the getter turns a null or whitespace value
        ''' into an empty string.
        ''' </summary>
        Public Property Observacoes As String
            Get
                If _Observacoes.NullOrWhiteSpace Then
                    _Observacoes = ""
                End If
                Return _Observacoes
            End Get
            Set(value As String)
                _Observacoes = ToHtml(value)
            End Set
        End Property

        Public Property Disciplina As String
        Public Property Avaliacao As String
    End Class

    Public Class Source
        Public Property Data As EB209l.Formula
        Public Property Conf As Configuracao
    End Class

End Class

End Namespace
