' Fills a Telerik report for one student's information sheet: the constructor sets header, footer
' and section visibility from a Construtor and a Configuracao, and the AddSource methods then feed
' the per-subject detail rows and the global-evaluation and activities subreports. The constructor
' must run first, because it builds ReportConfigs, which every Source row references and which
' BuildPerfil reads for the missing-grade text. AddSource must be called before
' AddSourceToPerfilDominios, since domain profiles are attached only to rows already held in
' MySource.
Imports System.Drawing
Imports System.Net
Imports Relatorios.Alunos.AtividadesPeriodo
Imports Relatorios.Alunos.ParametroAvaliacao
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB234
    Inherits Telerik.Reporting.Report

#Region " Cabeçalho "

#End Region

#Region " Construtor A"

    Public Sub New(dados As Construtor, conf As Configuracao)

        ' This call is required by the designer.
        InitializeComponent()

        ' Configurações iniciais comuns
        Utils.SetDadosComuns(Me)

        ' Intercalar picks the word in the title; for example, Intercalar False with Periodo "2"
        ' gives "Ficha de Informação Periódica - 2".
        txtTituloRelatorio.Value = "Ficha de Informação {0} - {1}".FormatWith(If(conf.Intercalar, "Intermédia", "Periódica"), dados.Periodo)
        txtAnoLetivoPeriodo.Value = dados.AnoLetivo
        txtNomeAluno.Value = dados.NomeAluno
        txtNumeroAluno.Value = dados.NumeroAluno
        pbFotoAluno.Value = dados.FotoAluno
        ' The labels are bold markup, while the free text goes through TextoParaHtml so characters
        ' like < show literally and line breaks survive.
        HtmlTextBoxObservacoesGlobais.Value = "<b>Observações Globais:</b> " + TextoParaHtml(dados.ObservacoesGlobais)
        HtmlTextBoxMedidasApoio.Value = "<b>Medidas de Apoio:</b> " + TextoParaHtml(dados.MedidasApoio)
        ' With no teacher name only the title is shown; otherwise the result looks like "Diretor
        ' de Turma (X)".
        If String.IsNullOrWhiteSpace(dados.NomeDocente) Then
            txtTituloDocente.Value = dados.TituloDocente
        Else
            txtTituloDocente.Value = "{0} ({1})".FormatWith(dados.TituloDocente, dados.NomeDocente)
        End If
        ' Alineas is assigned without encoding, so any markup it holds is rendered as markup.
        HtmlTextBox2.Value = dados.Alineas
        txtIDRelatorio.Value = dados.IDRelatorio
        DocumentName = dados.IDRelatorio
        txtCicloEnsino.Value = dados.CicloEnsino
        txtTurma.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)
        ' Transita is appended as given, without encoding.
        txtTransita.Value = "<b>Situação Final:</b> " + dados.Transita

        HtmlTextBoxObservacoesGlobais.Visible = Not dados.ObservacoesGlobais.NullOrEmpty
        HtmlTextBoxMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty

        ' When the observations box is hidden, the support-measures box moves into its position so
        ' no blank gap is left above it.
        If Not HtmlTextBoxObservacoesGlobais.Visible Then
            HtmlTextBoxMedidasApoio.Location = HtmlTextBoxObservacoesGlobais.Location
        End If

        ' The footer is hidden only when both text boxes are hidden.
        GroupFooterSection4.Visible = HtmlTextBoxObservacoesGlobais.Visible OrElse HtmlTextBoxMedidasApoio.Visible

        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal
        ' Starts hidden; AddSourceToAtividades is what turns it on.
        SubReportAtividades.Visible = False

        ' MostraTransita is true only if the flag is set and Transita is not blank. This instance
        ' is shared by reference with every row added later.
        ReportConfigs = New Configuracao With
                        {
                            .Intercalar = conf.Intercalar,
                            .MostraTransita = conf.MostraTransita AndAlso Not String.IsNullOrWhiteSpace(dados.Transita),
                            .MostraAvaliacaoGlobal = conf.MostraAvaliacaoGlobal,
                            .ValorSePDAFaltasZero = conf.ValorSePDAFaltasZero,
                            .DisciplinaNaMesmaPagina = conf.DisciplinaNaMesmaPagina
                        }

        ' The legend footer is shown whenever there is legend text; without it, it appears only
        ' for the global evaluation. AddSourceToAtividades can still force it visible afterwards.
        If dados.Alineas.NullOrEmpty Then
            panelLegenda.Visible = False
            GroupFooterSection5.Visible = conf.MostraAvaliacaoGlobal
        Else
            panelLegenda.Visible = True
            GroupFooterSection5.Visible = True
        End If

        If conf.DisciplinaNaMesmaPagina Then
            ' All keeps each subject group together on one page.
            GroupHeaderSection2.Group.GroupKeepTogether = GroupKeepTogether.All
        Else
            GroupHeaderSection2.Group.GroupKeepTogether = GroupKeepTogether.None
        End If

    End Sub

#End Region

#Region " Source "

    ''' <summary>
    ''' Rows accumulate across calls and duplicates are not removed.
    ''' </summary>
    Private MySource As New List(Of Source)

    ''' <summary>
    ''' Each call appends to MySource and reassigns DataSource to that same list, so two calls give
    ''' the union of both inputs.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source() With
                         {
                             .Conf = ReportConfigs,
                             .Data = item
                         })
        Next
        DataSource = MySource
    End Sub

    ''' <summary>
    ''' Table rows are converted to Formula objects and passed to the other overload.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

#Region " Avaliação Global "

    ''' <summary>
    ''' Forwards to the subreport; whether it shows depends only on MostraAvaliacaoGlobal from the
    ''' constructor.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

#End Region

#Region " Atividades "

    ''' <summary>
    ''' The subreport and footer become visible even when items is empty.
    ''' </summary>
    Public Sub AddSourceToAtividades(items As IEnumerable(Of AtividadesPeriodo.Formula))
        AtividadesPeriodo1.AddSource(items)
        SubReportAtividades.Visible = True
        GroupFooterSection5.Visible = True
    End Sub

    Public Sub AddSourceToAtividades(source As DataTable)
        AtividadesPeriodo1.AddSource(source)
        SubReportAtividades.Visible = True
        GroupFooterSection5.Visible = True
    End Sub

#End Region

    ''' <summary>
    ''' Empty input returns early and leaves each row's existing PerfilDominios untouched. Otherwise
    ''' every row is reassigned, and a row with no matching Disc1 gets an empty list.
    ''' </summary>
    Public Sub AddSourceToPerfilDominios(items As IEnumerable(Of PerfilDominioRaw))
        Dim perfilDisc = items.ToList()

        If Not perfilDisc.Any() Then Return

        For Each d In MySource

            Dim notasDisciplina = perfilDisc.Where(Function(r) r.Disc1 = d.Data.Disc1).ToList()

            d.Data.PerfilDominios = BuildPerfil(notasDisciplina)

        Next
    End Sub

    ''' <summary>
    ''' Domains are grouped by name and order, then sorted by OrdemDominio and then by name. Within
    ''' a domain only the first raw row of each parameter is kept, parameters with blank synthesis
    ''' are dropped, and a blank Nota becomes ValorSePDAFaltasZero. For example, domain "A" with
    ''' order 2 and domain "B" with order 1 come out as B, then A.
    ''' </summary>
    Private Function BuildPerfil(notasDisciplina As List(Of PerfilDominioRaw)) As List(Of PerfilDominio)

        Dim perfilDisc = notasDisciplina.
            GroupBy(Function(r) New With {Key r.Dominio, Key r.OrdemDominio}).
            OrderBy(Function(g) g.Key.OrdemDominio).
            ThenBy(Function(g) g.Key.Dominio).
            Select(Function(g) New PerfilDominio With
                   {
                       .Dominio = g.Key.Dominio,
                       .Parametros = g.GroupBy(Function(r) New With {Key r.Parametro, Key r.OrdemParametro}).
                                      OrderBy(Function(p) p.Key.OrdemParametro).
                                      ThenBy(Function(p) p.Key.Parametro).
                                      Select(Function(p) p.First()).
                                      Where(Function(p) Not String.IsNullOrWhiteSpace(p.SinteseParametro)).
                                      Select(Function(p) New PerfilParametro With
                                             {
                                                 .Parametro = p.Parametro,
                                                 .Nota = If(String.IsNullOrWhiteSpace(p.Nota),
                                                            ReportConfigs.ValorSePDAFaltasZero,
                                                            p.Nota),
                                                 .SinteseHtml = TextoParaHtml(p.SinteseParametro)
                                             }).ToList()
                   })

        ' Domains whose parameters were all filtered out are removed.
        Return perfilDisc.Where(Function(d) d.Parametros.Any()).ToList()

    End Function

    ''' <summary>
    ''' For example, "a\r\nb" becomes "a&lt;br/&gt;b". CRLF is replaced before LF and CR so that a
    ''' Windows line break yields a single break, not two. Braces are doubled so the report text
    ''' boxes don't read them as expression delimiters.
    ''' </summary>
    Private Shared Function TextoParaHtml(texto As String) As String

        If String.IsNullOrWhiteSpace(texto) Then Return ""

        Return WebUtility.HtmlEncode(texto.Trim()).
            Replace(vbCrLf, "<br/>").
            Replace(vbLf, "<br/>").
            Replace(vbCr, "<br/>").
            Replace("{", "{{").
            Replace("}", "}}")

    End Function

    ''' <summary>
    ''' Holds one flat input row per subject, domain and parameter, before BuildPerfil groups it.
    ''' </summary>
    Public Class PerfilDominioRaw
        Public Property Disc1 As String
        Public Property Dominio As String
        Public Property OrdemDominio As Integer
        Public Property Parametro As String
        Public Property OrdemParametro As Integer
        Public Property Nota As String
        Public Property SinteseParametro As String
    End Class

    Public Class PerfilDominio
        Public Property Dominio As String
        Public Property Parametros As List(Of PerfilParametro)
    End Class

    Public Class PerfilParametro
        Public Property Parametro As String
        Public Property Nota As String
        Public Property SinteseHtml As String
    End Class

    ''' <summary>
    ''' Each detail row pairs its subject data with the shared configuration, so the row bindings
    ''' can read both.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Class Configuracao
        Public Property Intercalar As Boolean = False
        Public Property MostraTransita As Boolean = True
        Public Property MostraAvaliacaoGlobal As Boolean = False
        Public Property ValorSePDAFaltasZero As String = "-"
        ''' <summary>
        ''' Força que as DISCs sejam impressas na mesmo pagina.
        ''' </summary>
        Public Property DisciplinaNaMesmaPagina As Boolean = False
    End Class

    Partial Public Class Construtor
        ''' <summary>
        ''' Legend markup, inserted unencoded; when empty it hides the legend panel.
        ''' </summary>
        Public Property Alineas As String
        Public Property IDRelatorio As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property CicloEnsino As String
        Public Property Periodo As String
        Public Property Transita As String
        Public Property ObservacoesGlobais As String
        Public Property MedidasApoio As String
        ''' <summary>
        ''' Used alone, or before the teacher's name in parentheses.
        ''' </summary>
        Public Property TituloDocente As String = "Diretor de Turma"
        Public Property NomeDocente As String

    End Class

#End Region

End Class
End Namespace
