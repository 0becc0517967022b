' Fills a report page, with a header, per-section footers and signature blocks, from one
' Construtor record and decides what is shown from a Configuracao. The constructor sets the text
' fields first, then applies the visibility flags in sequence, and later flags override earlier
' ones. It stores the configuration last. The AddSource overloads then wrap each Formula together
' with that stored configuration in a Source on MySource. The DataTable overloads convert rows to
' typed lists and hand them to the enumerable overloads.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Partial Public Class P51
    Inherits Telerik.Reporting.Report

    'Required by the telerik Reporting Designer
    Private WithEvents Panel3 As Telerik.Reporting.Panel
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents SubReportAvaliacaoGlobal As Telerik.Reporting.SubReport
    Private WithEvents ParametroAvaliacao1 As ParametroAvaliacao

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivoCorrente, dados.Periodo)
        txtTurma.Value = dados.Turma
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtCodigoPostal.Value = dados.CodigoPostal
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.Morada
        txtDiretorTurma.Value = dados.DiretorTurma
        txtNomeMod.Value = dados.NomeMod
        txtObservacoes.Value = dados.Observacoes
        txtAverbamento.Value = dados.Averbamento
        ' The same TituloDT value goes into two text boxes because each belongs to a different
        ' signature block, and only one block stays visible.
        TextBox72.Value = dados.TituloDT
        TextBox69.Value = dados.TituloDT
        TextBox73.Value = dados.DiretorTurma

        PanelObs.Visible = conf.MostraObservacoes
        PanelAverbamento.Visible = conf.MostraAverbamento
        footerAvaliacaoQualitativa.Visible = conf.MostraAvalQualitativa
        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' When the qualitative footer is hidden, its page break is cleared as well as its
        ' visibility.
        If Not conf.MostraAvalQualitativa Then 'nao mostramos a avalicao qualitativa por disciplina
            footerAvaliacaoQualitativa.PageBreak = PageBreak.None
        End If

        footerDadosAlunos.Visible = conf.MostraFCTPAP

        'foleio 51a
        txtNotaPAP.Value = dados.NotaPAP
        ' The header shows if either flag is set, e.g. P51a True with P51_ComCondicaoDestinatario
        ' False still shows it.
        Me.ReportHeaderSection1.Visible = (conf.P51_ComCondicaoDestinatario OrElse conf.P51a)

        'FOLHA 51D
        footerDificuldades.Visible = conf.MostraDificuldades
        footerEstrategias.Visible = conf.MostraEstrategias
        footerObservacoesDisciplina.Visible = conf.MostraObservacoesDisciplina
        ' This block must stay after the general flag assignments above, because P51d overrides
        ' them whatever MostraDificuldades, MostraEstrategias and the others say.
        If conf.P51d Then
            footerDificuldades.Visible = False
            footerEstrategias.Visible = False
            footerObservacoesDisciplina.Visible = False
            footerAvaliacaoQualitativa.Visible = False 'Se não mostramos estratégias e Dificuldades por disciplina, Avaliação Qualitativa deve ficar juntamente com o resto das observações
            footerAvaliacaoQualitativa.PageBreak = PageBreak.None 'Se não mostramos estratégias e Dificuldades por disciplina, Avaliação Qualitativa deve ficar juntamente com o resto das observações
            footerDadosAlunos.Visible = False
            PanelObs.Visible = False
        End If

        ' P51b and P51_ComCondicaoDestinatario each hide the student-data footer even when
        ' MostraFCTPAP is True.
        If conf.P51b Then
            footerDadosAlunos.Visible = False
        End If

        If conf.P51_ComCondicaoDestinatario Then
            footerDadosAlunos.Visible = False
        End If

        'assinatura EE ou Diretor de Turma
        If conf.MostraAssinaturaEE Then
            TextBox69.Visible = False
            TextBox70.Visible = False
            txtDiretorTurma.Visible = False
        Else
            TextBox71.Visible = False
            TextBox72.Visible = False
            TextBox73.Visible = False
            TextBox75.Visible = False
            TextBox76.Visible = False
        End If

        ' The AddSource methods read ReportConfigs to attach the configuration to every Source
        ' they create.
        Me.ReportConfigs = conf
    End Sub


    Public Sub AddSource(item As Formula)
        Me.MySource.Add(New Source With {.Conf = Me.ReportConfigs, .Data = item})
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each Item As Formula In items
            Me.MySource.Add(New Source With {.Conf = Me.ReportConfigs, .Data = Item})
        Next
        ' DataSource is reassigned to the whole accumulated list, including items added before
        ' this call.
        Me.DataSource = Me.MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Rows become Formula objects and then follow the enumerable path.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Sub AddSourceAvaliacaoQualitativaGlobal(items As IEnumerable(Of AvaliacaoQualitativaGlobal.Formula))
        ' This forwards to the global-evaluation subreport instance, which keeps its own data
        ' list.
        Me.AvaliacaoQualitativaGlobal1.AddSource(items)
    End Sub

    Public Sub AddSourceAvaliacaoQualitativaGlobal(source As DataTable)
        Me.AddSourceAvaliacaoQualitativaGlobal(source.ToTypedList(Of AvaliacaoQualitativaGlobal.Formula))
    End Sub
End Class
