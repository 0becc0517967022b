' Builds a Telerik class-evaluation report from one Formula object. The constructor runs the
' shared setup and stamps a report identifier. SetToReport then fills the title, adjusts Quadro 5
' for the first cycle, and builds each subreport. Every subreport gets its slice of the Formula
' and is attached with SetSubReport, and the whole Formula is then bound as the report's data
' source. Formula is the only container, carrying the header fields, the Quadro 5 tables and every
' subreport's data, so SetToReport must run before rendering.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class RelatorioEB135_RFP
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' IDRelatorio defaults to "EB135_RFP", so a caller can reuse this layout under another code.
    ''' SetDadosComuns runs after InitializeComponent because it works on the controls the designer
    ''' creates.
    ''' </summary>
    Public Sub New(Optional IDRelatorio As String = "EB135_RFP")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetDadosComuns(Me)
        txtIDRelatorio.Value = IDRelatorio
    End Sub

    ''' <summary>
    ''' The item argument is read at once, so it must not be Nothing. isPrimeiroCiclo both changes
    ''' Quadro 5 and goes to the two per-student subreports.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula, ByVal isPrimeiroCiclo As Boolean)
        ' The same Titulo is written to two separate text boxes.
        TextBox8.Value = item.Titulo
        TextBox3.Value = item.Titulo

        ' For the first cycle, the Quadro 5 caption is replaced and its panel hidden. Otherwise
        ' both keep their designer settings.
        If isPrimeiroCiclo Then
            txtQuadro5.Value = "QUADRO 5 - Análise estatística da turma (apenas níevis e menções oficiais)"
            PanelQuadro5.Visible = False
        End If

        ' A fresh subreport instance is made on each call: it is filled first and then attached to
        ' its placeholder.
        Dim distribuicaoAvaliacoesDisciplina As Sub_DistribuicaoAvaliacoesPorDisciplina = New Sub_DistribuicaoAvaliacoesPorDisciplina()
        ' The second argument is False here, like the second constructor argument of the
        ' per-student subreports below.
        distribuicaoAvaliacoesDisciplina.SetToSubReport(item.ListaDistribAvaliacoesPDisciplina, False)
        distribuicaoAvaliacoesDisciplina.SetToCabecalho(item.CabecalhoDistribAvaliacoesPDisciplina)
        SetSubReport(Subreport_DistribuicaoAvaliacoesPorDisciplina, distribuicaoAvaliacoesDisciplina)

        Dim analiseInsucessosAluno As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina = New Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina()
        analiseInsucessosAluno.SetToSubReport(item.ListaAnaliseInsucessos)
        SetSubReport(Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina, analiseInsucessosAluno)

        Dim grafico As Sub_GraficoAvaliacao = New Sub_GraficoAvaliacao()
        grafico.SetToSubReport(item.GraficoAvaliacaoTurma)
        SetSubReport(Subreport_GraficoAvaliacao, grafico)


        ' Two instances of the same subreport class get separate lists and separate headers, and
        ' both are told the cycle.
        Dim distribuicaoAvaliacoesAlunos As Sub_DistribuicaoAvaliacoesPorAlunos = New Sub_DistribuicaoAvaliacoesPorAlunos(isPrimeiroCiclo, False)
        distribuicaoAvaliacoesAlunos.SetToSubReport(item.ListaDistribAvaliacoesPAluno)
        distribuicaoAvaliacoesAlunos.SetCabecalhoDaTabela(item.CabecalhoDistribAvaliacoesPorAlunos)
        SetSubReport(Subreport_DistribuicaoAvaliacoesPorAlunos, distribuicaoAvaliacoesAlunos)

        Dim distribuicaoAvaliacoesAlunos2 As Sub_DistribuicaoAvaliacoesPorAlunos = New Sub_DistribuicaoAvaliacoesPorAlunos(isPrimeiroCiclo, False)
        distribuicaoAvaliacoesAlunos2.SetToSubReport(item.ListaDistribAvaliacoesPAluno2)
        distribuicaoAvaliacoesAlunos2.SetCabecalhoDaTabela(item.CabecalhoDistribAvaliacoesPorAlunos2)
        SetSubReport(Subreport_DistribuicaoAvaliacoesPorAlunos2, distribuicaoAvaliacoesAlunos2)


        ' The same subreport class is reused five times, each fed a different Dados property and
        ' attached to its own placeholder.
        Dim avaliacaoAlunosMaiorNivel As Sub_DistribuicaoDaAvaliacaoDosAlunos = New Sub_DistribuicaoDaAvaliacaoDosAlunos()
        avaliacaoAlunosMaiorNivel.SetToSubReport(item.ListaDistribAvaliacaoAlunosMaiorNivel)
        SetSubReport(Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel, avaliacaoAlunosMaiorNivel)

        Dim avaliacaoAlunosMenorNivel As Sub_DistribuicaoDaAvaliacaoDosAlunos = New Sub_DistribuicaoDaAvaliacaoDosAlunos()
        avaliacaoAlunosMenorNivel.SetToSubReport(item.ListaDistribAvaliacaoAlunosMenorNivel)
        SetSubReport(Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel, avaliacaoAlunosMenorNivel)

        Dim avaliacaoAlunosNivelEncEducacao As Sub_DistribuicaoDaAvaliacaoDosAlunos = New Sub_DistribuicaoDaAvaliacaoDosAlunos()
        avaliacaoAlunosNivelEncEducacao.SetToSubReport(item.ListaDistribAvaliacaoAlunosNivelEncarregado)
        SetSubReport(Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao, avaliacaoAlunosNivelEncEducacao)


        Dim avaliacaoAlunosEmFuncaoDoGenero As Sub_DistribuicaoDaAvaliacaoDosAlunos = New Sub_DistribuicaoDaAvaliacaoDosAlunos()
        avaliacaoAlunosEmFuncaoDoGenero.SetToSubReport(item.ListaDistribAvaliacaoAlunosEmfuncaoDoGenero)
        SetSubReport(Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero, avaliacaoAlunosEmFuncaoDoGenero)


        Dim avaliacaoAlunosEmFuncaoData As Sub_DistribuicaoDaAvaliacaoDosAlunos = New Sub_DistribuicaoDaAvaliacaoDosAlunos()
        ' This instance takes the escalão list and fills the EscalaoASE placeholder.
        avaliacaoAlunosEmFuncaoData.SetToSubReport(item.ListaDistribAvaliacaoAlunosEmfuncaoDoEscalao)
        SetSubReport(Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE, avaliacaoAlunosEmFuncaoData)

        ' The Formula is bound last, so the report-level fields such as AnoLetivo and NomeTurma
        ' read from it. The subreports already hold their own data.
        Me.DataSource = item
    End Sub

    ''' <summary>
    ''' This only switches the group header on; nothing here switches it back off.
    ''' </summary>
    Public Sub SetVisibleQuadro4_2()
        Me.groupHeaderSection5.Visible = True
    End Sub

    Partial Public Class Formula

        ''' <summary>
        ''' These "--" defaults print as a dash when a header field is never filled.
        ''' </summary>
        Property AnoLetivo As String = "--"
        Property NomeTurma As String = "--"
        Property Periodo As String = "--"
        Property AnoEscolar As String = "--"
        ''' <summary>
        ''' Titulo has no default, so it stays Nothing unless the caller sets it before SetToReport
        ''' copies it.
        ''' </summary>
        Property Titulo As String
        Property DiretorTurma As String = "--"

        'TABELA 5
        Property ListaAnalisesEstatisticaTurma5a As New List(Of AnaliseEstatisticaTurma)

        Partial Public Class AnaliseEstatisticaTurma
            ''' <summary>
            ''' Rows print "--" for any descriptor or class value left unset.
            ''' </summary>
            Property Descritor As String = "--"
            Property Turma As String = "--"
        End Class

        ''' <summary>
        ''' Like the 5a list, this starts empty rather than Nothing, so it can be bound before any
        ''' rows are added.
        ''' </summary>
        Property ListaAnalisesEstatisticaTurma5b As New List(Of AnaliseEstatisticaTurma5b)

        Property ListaListaF As New List(Of Lista)

        ''' <summary>
        ''' The subreport data properties have no initializer. Each stays Nothing until filled and
        ''' is passed unchanged to its subreport in SetToReport.
        ''' </summary>
        Property GraficoAvaliacaoTurma As Sub_GraficoAvaliacao.Dados
        Property ListaAnaliseInsucessos As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina.Formula
        Property ListaDistribAvaliacoesPDisciplina As Sub_DistribuicaoAvaliacoesPorDisciplina.Formula
        Property CabecalhoDistribAvaliacoesPDisciplina As Sub_DistribuicaoAvaliacoesPorDisciplina.Cabecalho
        Property ListaDistribAvaliacoesPAluno As Sub_DistribuicaoAvaliacoesPorAlunos.Formula
        Property ListaDistribAvaliacoesPAluno2 As Sub_DistribuicaoAvaliacoesPorAlunos.Formula
        Property CabecalhoDistribAvaliacoesPorAlunos As Sub_DistribuicaoAvaliacoesPorAlunos.Cabecalho
        Property CabecalhoDistribAvaliacoesPorAlunos2 As Sub_DistribuicaoAvaliacoesPorAlunos.Cabecalho
        Property ListaDistribAvaliacaoAlunosMaiorNivel As Sub_DistribuicaoDaAvaliacaoDosAlunos.Dados
        Property ListaDistribAvaliacaoAlunosMenorNivel As Sub_DistribuicaoDaAvaliacaoDosAlunos.Dados
        Property ListaDistribAvaliacaoAlunosNivelEncarregado As Sub_DistribuicaoDaAvaliacaoDosAlunos.Dados
        Property ListaDistribAvaliacaoAlunosEmfuncaoDoGenero As Sub_DistribuicaoDaAvaliacaoDosAlunos.Dados
        Property ListaDistribAvaliacaoAlunosEmfuncaoDoEscalao As Sub_DistribuicaoDaAvaliacaoDosAlunos.Dados
    End Class
End Class
End Namespace
