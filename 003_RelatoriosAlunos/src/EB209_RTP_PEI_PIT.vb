' Builds one of three student reports (RTP, PEI or PIT) with Telerik Reporting by putting
' subreports together at run time. The constructor records which kind to build and applies shared
' data. SetToReport then binds the data, puts the questionnaire subreport into the designer's
' group header, and calls one builder. Each builder appends signature blocks and responsibility
' tables, and every block gets its own new group header section. Because each block is appended
' after the earlier ones, the order of the builder calls is the top-to-bottom order on the page,
' and a second call to SetToReport appends a second set of blocks.
Imports MilaLia.Core
Imports MilaLia.Reporting.Telerik
Imports Relatorios.Alunos.SubQuestionarios_Perguntas

Namespace Relatorios.Alunos

Partial Public Class EB209_RTP_PEI_PIT
    Inherits Telerik.Reporting.Report


    ''' <summary>
    ''' Chooses which builder SetToReport runs, and so the title and which blocks appear.
    ''' </summary>
    Public Enum Relatorio
        RTP
        PEI
        PIT
    End Enum

    ''' <summary>
    ''' Set only by the constructor and read by SetToReport to pick the builder.
    ''' </summary>
    Private _tipo As Relatorio

    Sub New(relatorio As Relatorio)
        InitializeComponent()
        _tipo = relatorio

        ' Runs after InitializeComponent so the items made by the designer already exist when
        ' shared data is applied.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal dados As Dados)
        DataSource = dados


        ' The questionnaire goes in before any builder runs, so it sits above every block the
        ' builders append.
        SetSubReportQuestionario(dados.Questionario)


        ' A value outside the three members matches no branch, so the report then holds only the
        ' questionnaire and the bound data.
        If _tipo = Relatorio.RTP Then
            BuildRTP(dados)

        ElseIf _tipo = Relatorio.PEI Then
            BuildPEI(dados)

        ElseIf _tipo = Relatorio.PIT Then
            BuildPIT(dados)
        End If

    End Sub

    Private Sub BuildRTP(ByVal dados As Dados)
        txtTituloReport.Value = "RELATÓRIO TÉCNICO-PEDAGÓGICO"
        txtIDRelatorio.Value = dados.IDRelatorio

        ' In RTP, one table sits between the signatures and gets a 1.5 cm header. Only the two
        ' blocks after the table pass isNextToTabela as True.
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeEE}, "O Encarregado de Educação", "", True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.Nome}, "O aluno")
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeEMAEI}, "O Coordenador da Equipa Multidisciplinar de Apoio à Educação Inclusiva")
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeCoordenadorIMP}, "O Coordenador da implementação das medidas propostas")

        SetToSubReportRPTTabela("Responsáveis pela implementação das medidas", dados.ResponsaveisMedidas)

        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomePresidenteCP}, "O Presidente do Conselho Pedagógico", "", True, True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeDiretor}, "Homologação pelo Diretor", "", True, True)

    End Sub


    Private Sub BuildPEI(ByVal dados As Dados)
        txtTituloReport.Value = "PROGRAMA EDUCATIVO INDIVIDUAL"
        txtIDRelatorio.Value = dados.IDRelatorio

        ' In PEI, the responsible people become one signature block listing all their names, not a
        ' table; this relies on ResponsaveisMedidas not being Nothing.
        Dim nomesGroupHeader As List(Of String) = dados.ResponsaveisMedidas.Select(Function(x) x.Nome).ToList()

        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeEE}, "O Encarregado de Educação", "", True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.Nome}, "O aluno", "", True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeEMAEI}, "O Coordenador da Equipa Multidisciplinar de Apoio à Educação Inclusiva", "", True)
        SetToSubReportRTPAssinaturas(nomesGroupHeader, "Responsáveis pela implementação das medidas", "", True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomePresidenteCP}, "O Presidente do Conselho Pedagógico", "", True, True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeDiretor}, "Homologação pelo Diretor", "", True, True)

    End Sub


    Private Sub BuildPIT(ByVal dados As Dados)
        txtTituloReport.Value = "PLANO INDIVIDUAL DE TRANSIÇÃO"
        txtIDRelatorio.Value = dados.IDRelatorio

        ' In PIT, isPIT True gives the table a 2 cm header, and comData True is passed on to the
        ' table subreport. Every signature block here passes isNextToTabela as True.
        SetToSubReportRPTTabela("Responsáveis pela elaboração do PIT", dados.ResponsaveisPIT, True, True)

        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeEE}, "O Encarregado de Educação", "", True, True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.Nome}, "O aluno", "", True, True)
        SetToSubReportRTPAssinaturas(New List(Of String) From {dados.NomeEMAEI}, "O Coordenador da Equipa Multidisciplinar de Apoio à Educação Inclusiva", "", True, True)
    End Sub

    ''' <summary>
    ''' Setting KeepTogether to False lets a long questionnaire break across pages. The subreport
    ''' goes into the designer's groupHeaderSection field, not into a new group.
    ''' </summary>
    Private Sub SetSubReportQuestionario(ByVal dados As List(Of Formula))
        Dim subReport As New SubQuestionarios_Perguntas.Relatorio
        subReport.SetToReport(dados, SubQuestionarios_Perguntas.EStyle.blackStyle, True, True, False)


        Dim ssub As New Telerik.Reporting.SubReport
        ssub.KeepTogether = False
        Utils.SetSubReport(ssub, subReport)

        groupHeaderSection.Items.Add(ssub)

    End Sub
    ''' <summary>
    ''' Each signature subreport is wrapped in its own group header with a fixed height of 2 cm. No
    ''' caller in this class passes a value for data, so it stays empty.
    ''' </summary>
    Private Sub SetToSubReportRTPAssinaturas(ByVal dados As List(Of String), ByVal titulo As String, Optional data As String = "", Optional daEspacoTop As Boolean = False, Optional isNextToTabela As Boolean = False)

        Dim subrptAssinaturas As New SubDL54_Assinaturas
        subrptAssinaturas.SetToReport(dados, titulo, data, daEspacoTop, isNextToTabela)


        Dim ssub As Telerik.Reporting.SubReport = BuildSubreport(subrptAssinaturas)

        BuildGroupAndGroupHeader(2, Telerik.Reporting.Drawing.UnitType.Cm, ssub)
    End Sub

    ''' <summary>
    ''' Same wiring as SetToSubReportRTPAssinaturas, but it uses the subreport type that takes a
    ''' homologation date and has no isNextToTabela flag.
    ''' </summary>
    Private Sub SetToSubReportRTPAssinaturasComDataHomologacao(ByVal dados As List(Of String), ByVal titulo As String, ByVal dataHomologacao As String, Optional daEspacoTop As Boolean = False)

        Dim subrptAssinaturas As New SubDL54_AssinaturasComDataHomologacao
        subrptAssinaturas.SetToReport(dados, titulo, dataHomologacao, daEspacoTop)


        Dim ssub As Telerik.Reporting.SubReport = BuildSubreport(subrptAssinaturas)
        BuildGroupAndGroupHeader(2, Telerik.Reporting.Drawing.UnitType.Cm, ssub)
    End Sub


    ''' <summary>
    ''' isPIT only changes the header height: True gives 2 cm and False gives 1.5 cm. comData is
    ''' passed on unchanged.
    ''' </summary>
    Private Sub SetToSubReportRPTTabela(ByVal titulo As String, ByVal dados As List(Of SubDL54_Responsaveis.Responsavel), Optional isPIT As Boolean = False, Optional comData As Boolean = False)

        Dim subRptTabela As New SubDL54_Responsaveis
        subRptTabela.SetToReport(titulo, dados, comData)

        Dim ssub As Telerik.Reporting.SubReport = BuildSubreport(subRptTabela)

        BuildGroupAndGroupHeader(If(isPIT, 2, 1.5), Telerik.Reporting.Drawing.UnitType.Cm, ssub)
    End Sub


    Private Function BuildSubreport(ByVal rpt As Telerik.Reporting.IReportDocument) As Telerik.Reporting.SubReport
        Dim ssub As New Telerik.Reporting.SubReport
        Utils.SetSubReport(ssub, rpt)

        Return ssub
    End Function

    ''' <summary>
    ''' Every call makes a new section and a new group and appends them after the existing ones, so
    ''' each call adds a block below the previous ones. The GUID suffix keeps section names distinct
    ''' when this runs many times, and a call with (2, Cm) gives a 2 cm section.
    ''' </summary>
    Private Sub BuildGroupAndGroupHeader(ByVal groupHeaderHeight As Double, unidade As Telerik.Reporting.Drawing.UnitType, ByVal ssub As Telerik.Reporting.SubReport)
        Dim groupHeaderSection As New Telerik.Reporting.GroupHeaderSection
        groupHeaderSection.Name = "groupHeaderSection" & Guid.NewGuid().ToString()
        groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(groupHeaderHeight, unidade)
        groupHeaderSection.Items.Add(ssub)
        Me.Items.Add(groupHeaderSection)

        Dim group As New Telerik.Reporting.Group
        group.GroupHeader = groupHeaderSection
        Me.Groups.Add(group)
    End Sub

    ''' <summary>
    ''' Holds the input for one report. The lists start out empty, so the builders can enumerate
    ''' them unless a caller assigns Nothing.
    ''' </summary>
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
        Public Property Questionario As New List(Of Formula)

        Public Property ResponsaveisMedidas As New List(Of SubDL54_Responsaveis.Responsavel)
        Public Property ResponsaveisPIT As New List(Of SubDL54_Responsaveis.Responsavel)

        Public Property NomeEE As String
        Public Property NomeEMAEI As String
        Public Property NomeCoordenadorIMP As String
        Public Property NomeDiretor As String
        Public Property NomePresidenteCP As String
        Public Property DataHomologacao As String

    End Class

End Class
End Namespace
