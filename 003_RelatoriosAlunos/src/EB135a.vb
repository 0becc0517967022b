' Fills the report from one Dados object. Each of its two sub-reports is built from its own list,
' attached to its subreport control, and then the Dados object becomes the main report's data
' source. The constructor applies shared settings through Utils after the designer has initialised
' the controls.
Namespace Relatorios.Alunos
Partial Public Class EB135a

    ''' <summary>
    ''' Holds the report's header text fields plus the data that SetToReport hands to each
    ''' sub-report.
    ''' </summary>
    Public Class Dados
        Public Property Titulo As String
        Public Property AnoLetivo As String
        Public Property AnoTurma As String
        Public Property NomeTurma As String
        Public Property Periodo As String

        Public Property ListaDistribAvaliacoesPDisciplina As Sub_DistribuicaoAvaliacoesPorDisciplina.Formula
        Public Property CabecalhoDistribAvaliacoesPDisciplina As Sub_DistribuicaoAvaliacoesPorDisciplina.Cabecalho
        Public Property ListaAnaliseInsucessos As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina.Formula
    End Class

    Public Sub New()
        'This call is required by the designer.
        InitializeComponent()

        ' Runs after InitializeComponent, so the designer-created controls already exist when
        ' shared settings are applied.
        Utils.SetDadosComuns(Me)
        'Add any constructor code after InitializeComponent call.
    End Sub

    Public Sub SetToReport(item As Dados)
        Dim report1 As New Sub_DistribuicaoAvaliacoesPorDisciplina
        report1.SetToSubReport(item.ListaDistribAvaliacoesPDisciplina, False)
        ' Only this sub-report also receives a header object, taken from
        ' CabecalhoDistribAvaliacoesPDisciplina.
        report1.SetToCabecalho(item.CabecalhoDistribAvaliacoesPDisciplina)
        Utils.SetSubReport(Subreport_DistribuicaoAvaliacoesPorDisciplina, report1)


        Dim report12 As New Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina
        report12.SetToSubReport(item.ListaAnaliseInsucessos)
        Utils.SetSubReport(Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina, report12)

        DataSource = item
    End Sub
End Class
End Namespace
