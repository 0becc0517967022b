' Builds a per-student report: the constructor copies header fields from a Construtor onto the
' layout's text boxes, hides blank sections and applies the Configuracao flags. Detail rows come
' through AddSource, which wraps each Formula with the report's configuration in a Source object
' and binds the accumulated list as the DataSource. The global assessment subreport gets its rows
' separately through AddSourceToAvaliacaoGlobal. The constructor must run before AddSource,
' because ReportConfigs is set there and each Source copies it.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Enums
Imports System.ComponentModel
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EA056_EX
    Inherits Telerik.Reporting.Report

    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents lblNumeroAluno As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Kept across calls, so each AddSource call adds to the rows already there and then rebinds
    ''' the whole list.
    ''' </summary>
    Dim MySource As New List(Of Source)

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        Me.txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        Me.txtTituloDocente.Value = "O {0}".FormatWith(dados.TituloDocente)

        Me.txtNomeAluno.Value = dados.NomeAluno

        Me.txtMedidasApoio.Value = dados.MedidasApoio
        Me.txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        Me.txtAlineas.Value = dados.Alineas
        Me.txtIDRelatorio.Value = dados.IDRelatorio

        Me.txtEncEducacao.Value = dados.EncEducacao
        Me.txtMorada.Value = dados.MoradaEE
        Me.txtLocalidade.Value = dados.LocalidadeEE
        Me.txtCodigoPostal.Value = dados.CodigoPostalEE
        Me.txtCicloEnsino.Value = dados.CicloEnsino
        ' Only Turma passes through Utils.ToHtml before going into the HTML box; Ano is inserted
        ' as it is, between bold tags.
        Me.htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, Utils.ToHtml(dados.Turma))

        ' Each content box and its label (TextBox52, TextBox62) use the same blank test, so a
        ' heading never shows without its text.
        Me.txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty
        Me.TextBox52.Visible = Not dados.MedidasApoio.NullOrEmpty
        Me.txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty
        Me.TextBox62.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty

        Me.txtTransita.Value = dados.Transita
        Me.txtNivel.Value = dados.Nivel
        Me.txtNProcesso.Value = dados.NProcesso
        Me.lblNumeroAluno.Value = conf.NumeroAluno.GetDescription

        ' The If yields 0 or 1, which converts to False or True, so the footer is hidden only when
        ' both medidas and apreciação are blank.
        Me.GroupFooterSection4.Visible = If(txtMedidasApoio.Visible = False AndAlso txtApreciacaoGlobal.Visible = False, 0, 1)
        Me.SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal
        ' Source objects built later by AddSource take this configuration, so changing
        ' ReportConfigs afterwards does not affect rows already added.
        Me.ReportConfigs = conf

        ' All keeps each discipline group on one page where possible; None lets a group split
        ' across pages.
        If conf.DisciplinaNaMesmaPagina Then
            Me.GroupHeaderSection2.Group.GroupKeepTogether = GroupKeepTogether.All
        Else
            Me.GroupHeaderSection2.Group.GroupKeepTogether = GroupKeepTogether.None
        End If
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each item In items
            ' Each row carries the configuration so that report expressions can read the flags per
            ' row.
            MySource.Add(New Source With {.Conf = Me.ReportConfigs, .Data = item})
        Next

        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Turns the table's rows into Formula objects and then follows the same path as the list
        ' overload.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As IEnumerable(Of ParametroAvaliacao.Formula))
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As DataTable)
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub


    ''' <summary>
    ''' Pairs one data row with the report configuration for binding.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class


    ''' <summary>
    ''' Display options with their defaults; for example, a new instance shows Transita and the
    ''' global assessment and numbers students by Processo.
    ''' </summary>
    Public Class Configuracao
        Public Property MostraTransita As Boolean = True
        Public Property Intercalar As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property ValorSePDAFaltasZero As String = "-"
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property NumeroAluno As NumeroAluno = NumeroAluno.Processo
    End Class


    Public Class Construtor
        ''' <summary>
        ''' Default report identifier; the constructor writes it into txtIDRelatorio unless the
        ''' caller sets another value.
        ''' </summary>
        Public Property IDRelatorio As String = "EB056ex"

        Public Property EncEducacao As String
        Public Property MoradaEE As String
        Public Property LocalidadeEE As String
        Public Property CodigoPostalEE As String

        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String

        Public Property CicloEnsino As String
        Public Property Periodo As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeAluno As String
        Public Property NProcesso As String
        Public Property Nivel As String
        Public Property Transita As String
        Public Property TituloDocente As String = "Diretor de Turma"
        Public Property Alineas As String
    End Class


    Public Class Formula
        Public Property A_Dadas As Integer
        Public Property A_Assistidas As Integer
        Public Property A_Previstas As Integer
        Public Property F_Injustificadas As Integer
        Public Property F_Justificadas As Integer
        Public Property F_Total As Integer
        Public Property Dominio As String

        Private _Parametro As String
        Public Property Parametro As String
            Get
                ' Null or whitespace is stored back as an empty string, so reads return "" and
                ' never Nothing.
                If _Parametro.NullOrWhiteSpace Then _Parametro = ""
                Return _Parametro
            End Get
            Set(value As String)
                _Parametro = value
            End Set
        End Property

        Private _Classificacao As String
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace Then _Classificacao = ""
                Return _Classificacao
            End Get
            Set(value As String)
                _Classificacao = value
            End Set
        End Property

        Private _SinteseDescritiva As String
        Public Property SinteseDescritiva As String
            Get
                If _SinteseDescritiva.NullOrWhiteSpace Then _SinteseDescritiva = ""
                Return _SinteseDescritiva
            End Get
            Set(value As String)
                ' The text is converted to HTML when it is assigned, so the stored value and every
                ' read are already HTML; the getter only turns blank results into "".
                _SinteseDescritiva = Utils.ToHtml(value)
            End Set
        End Property

        Public Property Disciplina As String
        Public Property Avaliacao_Qualitativa As String
        Public Property NotaPeriodo As String
        Public Property NotaExame As String
        Private _grau As String

        Public Property Grau As String
            Get
                ' A grade of "0" is treated like a missing one, so for example Grau = "0" reads
                ' back as "".
                If _grau.NullOrWhiteSpace Or _grau = "0" Then
                    _grau = ""
                End If
                Return _grau
            End Get
            Set(value As String)
                _grau = value
            End Set
        End Property
    End Class
End Class
End Namespace
