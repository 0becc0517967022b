' Holds the values a report binds to: header strings, then four parallel groups of sub-report data
' and Boolean flags. Each group is marked by the suffix Pri, Seg, Terc or Sec, and its flags use
' Ter in place of Terc. Nothing here computes anything: a caller fills the properties and the
' report reads them. Each group pairs a distribution list with its own header, an analysis list
' and chart data, plus three flags with the same suffix.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting.Core

Namespace Relatorios.Alunos.RelatorioEB135_RFPDA
    Public Class Formula

        ''' <summary>
        ''' Seeds the header strings with "--" so an unfilled field prints a placeholder instead of
        ''' a blank. Titulo is not seeded, so it stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            Me.AnoLetivo = "--"
            Me.Legenda = "--"
            Me.NomeTurma = "--"
            Me.Periodo = "--"
            Me.AnoEscolar = "--"
        End Sub

        Public Property AnoLetivo As String
        Public Property Legenda As String
        Public Property NomeTurma As String
        Public Property Periodo As String
        Public Property AnoEscolar As String
        Public Property Titulo As String

        ''' <summary>
        ''' Nothing in this class creates these objects, so each stays Nothing until a caller
        ''' assigns it. For example, ListaDistribAvaliacoesPDisciplinaPri and its header
        ''' CabecalhoListaDistribAvaliacoesPDisciplinaPri are set separately.
        ''' </summary>
        Public Property ListaDistribAvaliacoesPDisciplinaPri As Sub_DistribuicaoAvaliacoesPorDisciplina.Formula
        Public Property CabecalhoListaDistribAvaliacoesPDisciplinaPri As Sub_DistribuicaoAvaliacoesPorDisciplina.Cabecalho
        Public Property ListaAnaliseInsucessosPri As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina.Formula
        Public Property GraficoAvaliacaoTurmaPri As Sub_GraficoAvaliacao.Dados
        Public Property ListaDistribAvaliacoesPDisciplinaSeg As Sub_DistribuicaoAvaliacoesPorDisciplina.Formula
        Public Property CabecalhoListaDistribAvaliacoesPDisciplinaSeg As Sub_DistribuicaoAvaliacoesPorDisciplina.Cabecalho
        Public Property ListaAnaliseInsucessosSeg As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina.Formula
        Public Property GraficoAvaliacaoTurmaSeg As Sub_GraficoAvaliacao.Dados
        Public Property ListaDistribAvaliacoesPDisciplinaTerc As Sub_DistribuicaoAvaliacoesPorDisciplina.Formula
        Public Property CabecalhoListaDistribAvaliacoesPDisciplinaTerc As Sub_DistribuicaoAvaliacoesPorDisciplina.Cabecalho
        Public Property ListaAnaliseInsucessosTerc As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina.Formula
        Public Property GraficoAvaliacaoTurmaTerc As Sub_GraficoAvaliacao.Dados
        Public Property ListaDistribAvaliacoesPDisciplinaSec As Sub_DistribuicaoAvaliacoesPorDisciplina.Formula
        Public Property CabecalhoListaDistribAvaliacoesPDisciplinaSec As Sub_DistribuicaoAvaliacoesPorDisciplina.Cabecalho
        Public Property ListaAnaliseInsucessosSec As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina.Formula
        Public Property GraficoAvaliacaoTurmaSec As Sub_GraficoAvaliacao.Dados


        ''' <summary>
        ''' These flags and the two sets below default to False, so each is off unless a caller sets
        ''' it to True.
        ''' </summary>
        Public Property EscondeGraficoPri As Boolean
        Public Property EscondeGraficoSeg As Boolean
        Public Property EscondeGraficoTer As Boolean
        Public Property EscondeGraficoSec As Boolean

        Public Property EscondaQuadroDoisPri As Boolean
        Public Property EscondaQuadroDoisSeg As Boolean
        Public Property EscondaQuadroDoisTer As Boolean
        Public Property EscondaQuadroDoisSec As Boolean

        Public Property EscondaQuadroUmPri As Boolean
        Public Property EscondaQuadroUmSeg As Boolean
        Public Property EscondaQuadroUmTer As Boolean
        Public Property EscondaQuadroUmSec As Boolean

        ''' <summary>
        ''' Row record whose seven text properties start as "--", while its two Integer and two
        ''' Double properties keep their default of 0.
        ''' </summary>
        Public Class AnaliseInsucesso
            Public Sub New()
                Me.Insucesso = "--"
                Me.Sucesso = "--"
                Me.Ano = "--"
                Me.MasculinoInsucesso = "--"
                Me.FemininoInsucesso = "--"
                Me.MasculinoSucesso = "--"
                Me.FemininoSucesso = "--"
            End Sub

            Public Property Insucesso As String
            Public Property Sucesso As String
            Public Property Ano As String
            Public Property MasculinoInsucesso As String
            Public Property FemininoInsucesso As String
            Public Property MasculinoSucesso As String
            Public Property FemininoSucesso As String

            ''' <summary>
            ''' The numeric values are kept apart from the text ones, and nothing here keeps them in
            ''' step. Setting AlunosInsucesso to 5, for instance, leaves Insucesso at "--".
            ''' </summary>
            Public Property AlunosInsucesso As Integer
            Public Property PercentagemInsucesso As Double
            Public Property AlunosSucesso As Integer
            Public Property PercentagemSucesso As Double

        End Class

    End Class
End Namespace
