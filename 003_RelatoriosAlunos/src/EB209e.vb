' Builds a Telerik report from a Dados object, then appends signature subreports to the report
' footer only for signature lists that have entries. The constructor initializes components,
' applies the shared settings and binds the data before BuildReport adds any subreport. Each
' subreport is its own report document, filled through its SetToReport, wrapped in a SubReport by
' BuildSubreport, and added to ReportFooterSection1. Dados, Medida and AssinaturaAlunoEE are the
' nested classes that carry the values the report binds to.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core.Utils

Namespace Relatorios.Alunos
Partial Public Class EB209e

#Region "Métodos publicos"

    Public Sub New(dados As Dados)

        InitializeComponent()

        SetDadosComuns(Me)

        ' Associar os dados ao relatório
        Me.DataSource = dados

        ' Estrutura complexa com subreports localizados na infraestrutura
        BuildReport(dados)

    End Sub

#End Region

#Region "Métodos privados"

    ''' <summary>
    ''' Both calls pass the same CabecalhoAssinaturas heading and True for both layout flags.
    ''' Responsible-person signatures are always added before student/guardian signatures, so they
    ''' appear first in the footer.
    ''' </summary>
    Private Sub BuildReport(dados As Dados)

        ' An empty list adds no subreport, so a report with no signers has nothing extra in its
        ' footer.
        If dados.NomeResponsaveisSinalizacao.Any() Then
            SetToSubReportRTPAssinaturas(dados.NomeResponsaveisSinalizacao, dados.CabecalhoAssinaturas, dados.DataCriacaoRegisto, True, True)
        End If

        If dados.NomeAssinaturasAlunoEE.Any() Then
            SetToSubReportRTPAssinaturasAlunoEE(dados.NomeAssinaturasAlunoEE, dados.CabecalhoAssinaturas, dados.DataCriacaoRegisto, True, True)
        End If

    End Sub

    ''' <summary>
    ''' Each call appends another item to ReportFooterSection1, so the order of calls sets the order
    ''' of the footer items.
    ''' </summary>
    Private Sub SetToSubReportRTPAssinaturas(dados As List(Of String), titulo As String, Optional data As String = "", Optional daEspacoTop As Boolean = False, Optional isNextToTabela As Boolean = False)
        Dim dataDocs As New SubDL54_Assinaturas
        dataDocs.SetToReport(dados, titulo, data, daEspacoTop, isNextToTabela)
        Dim subRel = BuildSubreport(dataDocs)
        ReportFooterSection1.Items.Add(subRel)
    End Sub

    Private Sub SetToSubReportRTPAssinaturasAlunoEE(dados As List(Of AssinaturaAlunoEE), titulo As String, Optional data As String = "", Optional daEspacoTop As Boolean = False, Optional isNextToTabela As Boolean = False)
        Dim dataDocs As New SubDL54_AssinaturasAlunoEE
        dataDocs.SetToReport(dados, titulo, data, daEspacoTop, isNextToTabela)
        Dim subRel = BuildSubreport(dataDocs)
        ReportFooterSection1.Items.Add(subRel)
    End Sub

    ''' <summary>
    ''' Takes any IReportDocument, so both signature documents share one path into a SubReport.
    ''' </summary>
    Private Function BuildSubreport(rpt As IReportDocument) As SubReport
        Dim subReport As New SubReport
        SetSubReport(subReport, rpt)
        Return subReport
    End Function

#End Region

#Region "Classe de dados"

    Public Class Dados
        Public Property AnoLetivo As String

        Public Property NomeTurma As String

        Public Property IDRelatorio As String

        Public Property Nome As String

        Public Property Idade As Integer

        Public Property DataDeNascimento As String

        Public Property NivelEducacaoEnsino As String

        Public Property AnoEscolaridade As String

        Public Property Escola As String

        Public Property RazoesIdentificacaoNecessidade As String

        Public Property EstrategiasUltrapassarDificuldadesApresentadas As String

        ''' <summary>
        ''' Both lists start empty, so BuildReport's checks find no signatures unless the caller
        ''' fills them.
        ''' </summary>
        Public Property Medidas As New List(Of Medida)

        ' Preparar para o caso das assinaturas
        Public Property NomeResponsaveisSinalizacao As New List(Of String)

        Public Property NomeAssinaturasAlunoEE As New List(Of AssinaturaAlunoEE)

        Public Property DataCriacaoRegisto As String

        Public Property TituloRelatorio As String

        Public Property CabecalhoMedidas As String

        Public Property CabecalhoAssinaturas As String

    End Class

    Public Class AssinaturaAlunoEE
        Inherits SubDL54_Responsaveis.Responsavel
        ''' <summary>
        ''' Only forwards the name and role to the base Responsavel constructor.
        ''' </summary>
        Public Sub New(nome As String, funcao As String)
            MyBase.New(nome, funcao)
        End Sub
    End Class

    Public Class Medida
        Public Property Categoria As String

        Public Property Medida As String

        Public Property Disciplinas As New List(Of String)

        ''' <summary>
        ''' True when at least one discipline is present, for example False for New Medida("X",
        ''' "Y"), whose list is left empty.
        ''' </summary>
        Public ReadOnly Property ShowDisciplinas() As Boolean
            Get
                Return Me.Disciplinas.Any()
            End Get
        End Property

        Public Sub New(categoria As String, medida As String)
            Me.Categoria = categoria
            Me.Medida = medida
        End Sub

        Public Sub New(categoria As String, medida As String, disciplinas As List(Of String))
            Me.Categoria = categoria
            Me.Medida = medida
            ' Keeps the caller's list reference, so later changes to that list are seen here.
            Me.Disciplinas = disciplinas
        End Sub
    End Class

#End Region

End Class
End Namespace
