' Builds a Telerik student report. The constructor fills the header, student and guardian fields
' from a Construtor and applies the Configuracao switches for section visibility, page grouping
' and logo placement. It also shrinks the footer when free-text fields are empty. AddSource wraps
' each Formula row, together with the shared configuration, into a Source object, binds that list
' as the DataSource and sets the ECT/PAF text boxes. The constructor must run first, because it
' assigns ReportConfigs, which AddSource copies into every Source. AddSourceToAvaliacaoGlobal only
' forwards rows to the embedded ParametroAvaliacao1 report.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports System.Collections.Generic
Imports Telerik.Reporting.Processing
Imports System.Linq

Namespace Relatorios.Alunos
Partial Public Class EB056
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This list accumulates across AddSource calls: a second call appends to the earlier rows
    ''' instead of replacing them, and DataSource is set to this same list again.
    ''' </summary>
    Private MySource As New List(Of Source)

    Private WithEvents GroupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Private WithEvents txtAvaliacaoECT As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents txtAvaliacaoPAF As Telerik.Reporting.TextBox

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        ' This must run before the logo block further down, which reads DadosComuns.Escola.
        SetDadosComuns(Me)

        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        ' The title defaults to "Diretor de Turma" and is followed by a blank line for a
        ' handwritten signature.
        txtTituloDocente.Value = "{0}: _______________________________".FormatWith(dados.TituloDocente)

        txtNomeAluno.Value = dados.NomeAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        Dim str As String = "<span style='font-size: 10pt; text-align: justify'>{0}</span>"
        ' The text passes through ToHtml before it is placed in the span, and only CRLF pairs
        ' become <br/>, so a bare LF does not produce a visible line break.
        htmlApreciacaoGlobal.Value = str.FormatWith(ToHtml(dados.ApreciacaoGlobal).Replace(vbCrLf, "<br/>"))

        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE

        txtCicloEnsino.Value = dados.CicloEnsino
        ' Only Turma is passed through ToHtml here, while Ano is inserted as it is.
        htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, ToHtml(dados.Turma))
        txtTransita.Value = dados.Transita
        txtNivel.Value = dados.Nivel

        txtNProcesso.Value = dados.NProcesso
        lblNumeroAluno.Value = conf.NumeroAluno.GetDescription
        ' Alineas is appended verbatim after the fixed legend text.
        HtmlTextBox1.Value = "<b>Legenda:</b> P » Aulas previstas; D » Aulas dadas; A » Aulas assistidas; J » Faltas justificadas; I » Faltas injustificadas; T » Total de faltas; " & dados.Alineas


        ' With no support measures, the measures text and its label are removed, the appraisal
        ' label and HTML box move up to 0.1 cm and 0.61 cm, and the footer loses 1.6 cm.
        If dados.MedidasApoio.NullOrEmpty Then
            GroupFooterSection4.Items.Remove(txtMedidasApoio)
            GroupFooterSection4.Items.Remove(TextBox52)
            TextBox62.Location = New PointU(Unit.Cm(0.02645833231508732), Unit.Cm(0.1))
            htmlApreciacaoGlobal.Location = New PointU(Unit.Cm(0.02645833231508732), Unit.Cm(0.61))
            GroupFooterSection4.Height -= Unit.Cm(1.6)
        End If

        ' These reductions add up, so when both texts are empty the footer shrinks by 3.2 cm in
        ' total.
        If dados.ApreciacaoGlobal.NullOrEmpty Then
            GroupFooterSection4.Items.Remove(htmlApreciacaoGlobal)
            GroupFooterSection4.Items.Remove(TextBox62)
            GroupFooterSection4.Height -= Unit.Cm(1.6)
        End If

        ' This only hides the subreport, and AddSourceToAvaliacaoGlobal can still feed it data.
        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ReportConfigs = conf

        If conf.DisciplinaNaMesmaPagina Then
            ' All asks the engine to keep each group of this header together on one page, while
            ' None lets the group split across pages.
            GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.All
        Else
            GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.None
        End If

        If dados.CursoEcoFinanciado Then
            ' The logo is placed only for financed courses, and a position other than these three
            ' leaves every picture box unchanged.
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.EsquerdoTopo
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.CentroTopo
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.DireitoTopo
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If

        ReportHeaderSection1.Visible = conf.MostraMorada
    End Sub

    ''' <summary>
    ''' ReportConfigs is read here, so the constructor's assignment decides which configuration each
    ''' row carries.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula), ByVal avaliacaoECT As String, ByVal avaliacaoPAF As String)
        For Each item In items
            Dim obj As New Source
            obj.Conf = ReportConfigs
            obj.Data = item
            MySource.Add(obj)
        Next

        txtAvaliacaoECT.Value = avaliacaoECT
        txtAvaliacaoPAF.Value = avaliacaoPAF

        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal source As DataTable, ByVal avaliacaoECT As String, ByVal avaliacaoPAF As String)
        ' The table is first converted to Formula objects with ToTypedList, and then the typed
        ' overload does the rest.
        AddSource(source.ToTypedList(Of Formula), avaliacaoECT, avaliacaoPAF)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub


    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

#Region " Classes Auxiliares "
    ''' <summary>
    ''' Each data row carries the same Configuracao reference, so item-level expressions can read
    ''' the switches next to the row's fields.
    ''' </summary>
    Public Class Source
        Public Property Data() As Formula
        Public Property Conf() As Configuracao
    End Class

    Public Class Configuracao

        ''' <summary>
        ''' Mostra coluna Transita
        ''' </summary>
        Public Property MostraTransita() As Boolean = True

        ''' <summary>
        ''' Intercalar linhas com a mesma cor
        ''' </summary>
        Public Property Intercalar() As Boolean = False

        ''' <summary>
        ''' Mostra coluna Nota de dominio
        ''' </summary>
        Public Property MostraNotaDominio() As Boolean = False

        Public Property MostraDominio() As Boolean = False

        ''' <summary>
        ''' Indica se mostra a avaliacao global
        ''' </summary>
        Public Property MostraAvaliacaoGlobal() As Boolean = True

        ''' <summary>
        ''' The default is "--".
        ''' </summary>
        Public Property ValorSePDAFaltasZero() As String = "--"


        Public Property DisciplinaNaMesmaPagina() As Boolean = False

        Public Property NumeroAluno() As Enums.NumeroAluno = Enums.NumeroAluno.Processo

        Public Property MostraMorada() As Boolean = True

        Public Property MostraAvaliacaoECTPAF() As Boolean

    End Class

    Public Class Construtor
        Public Property IDRelatorio() As String
        Public Property EncEducacao() As String
        Public Property MoradaEE() As String
        Public Property LocalidadeEE() As String
        Public Property CodigoPostalEE() As String
        Public Property CursoEcoFinanciado() As Boolean
        Public Property MedidasApoio() As String
        Public Property ApreciacaoGlobal() As String
        Public Property CicloEnsino() As String
        Public Property Periodo() As String
        Public Property Ano() As String
        Public Property AnoLetivo() As String
        Public Property Turma() As String
        Public Property NomeAluno() As String
        Public Property NProcesso() As String
        Public Property Nivel() As String
        Public Property Transita() As String
        ''' <summary>
        ''' When this is not set, the constructor prints "Diretor de Turma" as the signature label.
        ''' </summary>
        Public Property TituloDocente() As String = "Diretor de Turma"
        Public Property Alineas() As String
    End Class
#End Region

End Class

Partial Public Class EB056

    Partial Public Class Formula
        Public Property Disciplina() As String
        Public Property Avaliacao_Qualitativa() As String
        Public Property AvaliacaoECT() As String
        Public Property AvaliacaoPAF() As String
        ''' <summary>
        ''' This is computed from Dominio on every read and is never stored.
        ''' </summary>
        Public ReadOnly Property TemDominio() As Boolean
            Get
                Return Not Me.Dominio.NullOrEmpty()
            End Get
        End Property
        Public Property Dominio() As String
        Private _Parametro As String
        ''' <summary>
        ''' The getter turns a null or whitespace-only value into "" and writes it back to the
        ''' field, so readers never receive Nothing.
        ''' </summary>
        Public Property Parametro() As String
            Get
                If _Parametro.NullOrWhiteSpace() Then _Parametro = ""
                Return _Parametro
            End Get
            Set(ByVal value As String)
                _Parametro = value
            End Set
        End Property
        Private _Classificacao As String
        ''' <summary>
        ''' This follows the same rule as Parametro: a null or whitespace-only value is stored and
        ''' returned as "".
        ''' </summary>
        Public Property Classificacao() As String
            Get
                If _Classificacao.NullOrWhiteSpace() Then _Classificacao = ""
                Return _Classificacao
            End Get
            Set(ByVal value As String)
                _Classificacao = value
            End Set
        End Property
        Public Property Class_Dominio() As String

        ''' <summary>
        ''' Quantidade de aulas tidas
        ''' </summary>
        Public Property A_Dadas() As Integer

        ''' <summary>
        ''' Quantidade de aulas assistidas
        ''' </summary>
        Public Property A_Assistidas() As Integer

        ''' <summary>
        ''' Quantidade de aulas previstas
        ''' </summary>
        Public Property A_Previstas() As Integer

    End Class

End Class

End Namespace
