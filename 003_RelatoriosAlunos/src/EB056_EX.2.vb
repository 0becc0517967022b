' Builds a per-student report from header data in a Construtor and one row per subject from
' Formula items. The constructor copies the header fields into text boxes and uses Configuracao to
' set section visibility and page grouping, then stores the configuration. AddSource is called
' afterwards: it wraps each Formula with that stored configuration into a Source row and binds the
' accumulated list. A separate global-assessment subreport receives its own rows through
' AddSourceToAvaliacaoGlobal.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Enums
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB056_EX
    Inherits Telerik.Reporting.Report

    Private WithEvents txtEncEducacao As Telerik.Reporting.TextBox
    Private WithEvents txtMorada As Telerik.Reporting.TextBox
    Private WithEvents txtLocalidade As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Runs InitializeComponent first because every control assigned below is created there.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()

        SetDadosComuns(Me)

        'Mapear os dados
        Me.txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        Me.txtTituloDocente.Value = "{0}".FormatWith(dados.TituloDocente)
        Me.txtNomeAluno.Value = dados.NomeAluno
        Me.txtMedidasApoio.Value = dados.MedidasApoio

        Dim strApreciacao As String = ""
        If Not String.IsNullOrWhiteSpace(dados.ApreciacaoGlobal) Then
            ' ToHtml runs before the CRLF pairs become <br/>, so the inserted tags do not pass
            ' through that conversion. A lone LF is left as is.
            strApreciacao = "<span style='font-size: 10pt; text-align: justify'>{0}</span>".FormatWith(ToHtml(dados.ApreciacaoGlobal).Replace(vbCrLf, "<br/>"))
        End If
        Me.txtApreciacaoGlobal.Value = strApreciacao
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtEncEducacao.Value = dados.EncEducacao
        Me.txtMorada.Value = dados.MoradaEE
        Me.txtLocalidade.Value = dados.LocalidadeEE
        Me.txtCodigoPostal.Value = dados.CodigoPostalEE
        Me.txtCicloEnsino.Value = dados.CicloEnsino
        ' Only Turma goes through ToHtml; Ano is inserted as given.
        Me.htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, dados.Turma.ToHtml())

        'Visibilidade
        Me.txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty()
        ' The caption box is shown or hidden together with its value box. A whitespace-only
        ' ApreciacaoGlobal keeps both boxes visible, because the check uses NullOrEmpty while the
        ' value above is left empty.
        Me.TextBox52.Visible = Not dados.MedidasApoio.NullOrEmpty()
        Me.txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty()
        Me.TextBox62.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty()
        Me.txtTransita.Value = dados.Transita
        Me.txtNivel.Value = dados.Nivel
        Me.txtNProcesso.Value = dados.NProcesso
        Me.lblNumeroAluno.Value = conf.NumeroAluno.GetDescription()
        Dim strAlineas = "<b>Legenda:</b> N » Nota; PF » Prova final; CF » Classificação final; P » Aulas previstas; D » Aulas dadas; A » Aulas assistidas; J » Faltas justificadas; I » Faltas injustificadas; T » Total de faltas; "
        ' With + on strings, a Nothing Alineas adds nothing, so only the legend is shown.
        Me.HtmlTextBox2.Value = strAlineas + dados.Alineas

        ' The If yields 0 or 1, which converts to False or True. The footer hides only when both
        ' boxes are hidden: for example, with no MedidasApoio but with an ApreciacaoGlobal, the
        ' result is 1 and the footer stays visible.
        Me.GroupFooterSection4.Visible = If(Me.txtMedidasApoio.Visible = False AndAlso Me.txtApreciacaoGlobal.Visible = False, 0, 1)
        Me.SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' AddSource reads ReportConfigs for each row, so this assignment must be in place before
        ' rows are added.
        Me.ReportConfigs = conf

        If conf.DisciplinaNaMesmaPagina = True Then
            ' All keeps each subject group on the same page where possible, and None lets groups
            ' split across pages.
            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Else
            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        End If

        Me.ReportHeaderSection1.Visible = conf.MostraMorada

    End Sub

#Region " Source "

    ''' <summary>
    ''' Lives for the life of the report, so each AddSource call appends to the rows from earlier
    ''' calls rather than replacing them.
    ''' </summary>
    Dim MySource As New List(Of Source)

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Dim item As Source
        For Each i In items
            item = New Source()
            ' Every row carries the same configuration object, so row-level bindings can reach the
            ' settings through Conf.
            item.Conf = ReportConfigs
            item.Data = i
            MySource.Add(item)
        Next
        ' Reassigns the same list, so the data source always holds every row added so far.
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table to Formula objects and reuses the enumerable overload, so the same
        ' wrapping and accumulation apply.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As IEnumerable(Of ParametroAvaliacao.Formula))
        ' Rows go straight to the subreport's own AddSource. Whether they appear depends on
        ' MostraAvaliacaoGlobal, set in the constructor.
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

    ''' <summary>
    ''' One bound row: a subject's data paired with the report configuration.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

#End Region

#Region " Móvel 1 "

    ''' <summary>
    ''' Report options. Each default applies when the caller leaves the property unset.
    ''' </summary>
    Public Class Configuracao
        Public Property MostraTransita As Boolean = True
        Public Property Intercalar As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property ValorSePDAFaltasZero As String = "-"
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        ''' <summary>
        ''' Its GetDescription text becomes the caption of the student-number label.
        ''' </summary>
        Public Property NumeroAluno As Enums.NumeroAluno = Enums.NumeroAluno.Processo
        Public Property MostraMorada As Boolean = True


    End Class
#End Region

#Region " Constructor "
    ''' <summary>
    ''' Header values for a single student. Only IDRelatorio and TituloDocente have defaults.
    ''' </summary>
    Public Class Construtor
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
#End Region

#Region " Formula "
    ''' <summary>
    ''' One subject row, with counts of lessons and absences. F_Total is stored as given, not
    ''' computed from the other counts.
    ''' </summary>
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
                ' A Nothing or whitespace-only value is replaced by "" and stored back, so for
                ' example "  " reads as "".
                If _Parametro.NullOrWhiteSpace() Then _Parametro = ""
                Return _Parametro
            End Get
            Set(ByVal value As String)
                _Parametro = value
            End Set
        End Property

        Private _Classificacao As String
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace() Then _Classificacao = ""
                Return _Classificacao
            End Get
            Set(ByVal value As String)
                _Classificacao = value
            End Set
        End Property

        Private _SinteseDescritiva As String
        Public Property SinteseDescritiva As String
            Get
                If _SinteseDescritiva.NullOrWhiteSpace() Then _SinteseDescritiva = ""
                Return _SinteseDescritiva
            End Get
            Set(ByVal value As String)
                ' Unlike Parametro and Classificacao, this value is converted with ToHtml when it
                ' is set, not when it is read.
                _SinteseDescritiva = value.ToHtml()
            End Set
        End Property

        Public Property Disciplina As String
        Public Property Avaliacao_Qualitativa As String
        Public Property NotaPeriodo As String
        Public Property NotaExame As String

    End Class

#End Region

End Class
End Namespace
