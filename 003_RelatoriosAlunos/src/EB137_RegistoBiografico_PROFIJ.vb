' Builds a Telerik biographical-record report for one student. The constructor copies the fields
' of a Construtor object into the report's text boxes. The main data source and the nested
' SubEB137 report get their rows separately, through the AddSource and AddSourceToPJ03a overloads.
' The DataTable overloads only adapt their input and pass it on, so both kinds of input end in the
' same place. The constructor must run first, because the controls it fills and the subreport that
' later takes rows are set up by InitializeComponent.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Class EB137_RegistoBiografico_PROFIJ
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents txtNome As Telerik.Reporting.TextBox
    Private WithEvents txtNomePai As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMae As Telerik.Reporting.TextBox
    Private WithEvents txtConcelho As Telerik.Reporting.TextBox
    Private WithEvents txtCurso As Telerik.Reporting.TextBox
    Private WithEvents txtTipoNivel As Telerik.Reporting.TextBox
    Private WithEvents txtTelefone As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidade As Telerik.Reporting.TextBox
    Private WithEvents txtArquivoIdentificacao As Telerik.Reporting.TextBox
    Private WithEvents txtDataNascimento As Telerik.Reporting.TextBox
    Private WithEvents txtResidencia As Telerik.Reporting.TextBox
    Private WithEvents txtBICC As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtAnoLetivo2 As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo3 As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo1 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Sub_EB137 As Telerik.Reporting.SubReport
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents txtClassificacaoAnual1 As Telerik.Reporting.TextBox
    Private WithEvents txtClassificacaoAnual2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents txtClassificacaoAnual3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents txtClassifProvaAvalFinal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents txtClassifFinalCurso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents txtObservacoes As Telerik.Reporting.TextBox
    Private WithEvents txtChefeServicosAdmin As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Subreport instance that AddSourceToPJ03a feeds; its rows are kept apart from this report's
    ''' own DataSource.
    ''' </summary>
    Friend WithEvents SubEB1371 As Relatorios.Alunos.SubEB137
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Needs a non-null dados, since every assignment below reads from it.
    ''' </summary>
    Public Sub New(dados As Construtor)
        InitializeComponent()
        ' Runs after InitializeComponent, so the controls exist, and before the assignments below,
        ' so any value it gives to these same boxes is overwritten by them.
        Utils.SetDadosComuns(Me)
        ' Each year label is a fixed template whose {0} placeholder is filled with the matching
        ' year; a year value X shows as "Ano Letivo: X", and the three boxes follow the same
        ' pattern.
        txtAnoLetivo1.Value = "Ano Letivo: {0}".FormatWith(dados.AnoLetivo1)
        txtAnoLetivo2.Value = "Ano Letivo: {0}".FormatWith(dados.AnoLetivo2)
        txtAnoLetivo3.Value = "Ano Letivo: {0}".FormatWith(dados.AnoLetivo3)
        txtArquivoIdentificacao.Value = dados.ArquivoIdentificacao
        txtBICC.Value = dados.NumBICartoCidadao
        ' Same template approach as the year labels: the administrator's name follows the fixed
        ' caption inside a single box.
        txtChefeServicosAdmin.Value = "O(a) Chefe de Serviço de Administração Escolar: {0}".FormatWith(dados.ChefeServicoAdministrativo)
        ' The remaining boxes take the raw values with no prefix or formatting, so what they
        ' display depends on the values held in Construtor.
        txtClassifFinalCurso.Value = dados.ClassifFinalCurso
        txtClassificacaoAnual1.Value = dados.ClassifAnualCurso_1
        txtClassificacaoAnual2.Value = dados.ClassifAnualCurso_2
        txtClassificacaoAnual3.Value = dados.ClassifAnualCurso_3
        txtClassifProvaAvalFinal.Value = dados.ClassifProvaAvalFinal
        txtConcelho.Value = dados.Concelho
        txtCurso.Value = dados.Curso
        txtDataNascimento.Value = dados.DataNascimento
        txtNaturalidade.Value = dados.Naturalidade
        txtNome.Value = dados.NomeAluno
        txtNomeMae.Value = dados.NomeMae
        txtNomePai.Value = dados.NomePai
        txtObservacoes.Value = dados.Observacoes
        txtResidencia.Value = dados.residente
        txtTelefone.Value = dados.Telefone
        txtTipoNivel.Value = dados.NivelTipo
    End Sub

    Partial Public Class Formula
        Public Property TipoFormacao_1 As String
        Public Property DominioFormacao_1 As String
        Public Property Classif1P_1 As System.Int32
        Public Property Classif2P_1 As System.Int32
        Public Property Classif3P_1 As System.Int32
        Public Property FaltasJust_1 As System.Int32
        Public Property FaltasInjust_1 As System.Int32

        Public Property DominioFormacao_2 As String
        Public Property Classif1P_2 As System.Int32
        Public Property Classif2P_2 As System.Int32
        Public Property Classif3P_2 As System.Int32
        Public Property FaltasJust_2 As System.Int32
        Public Property FaltasInjust_2 As System.Int32

        Public Property DominioFormacao_3 As String
        Public Property Classif1P_3 As System.Int32
        Public Property Classif2P_3 As System.Int32
    End Class

    ''' <summary>
    ''' Replaces whatever data source the report had with the given sequence of Formula rows.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table's rows to Formula objects with ToTypedList and then routes them through
    ''' the enumerable overload, so both overloads end by setting DataSource.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Forwards the rows unchanged to the SubEB1371 subreport; this report's own DataSource stays
    ''' as it was.
    ''' </summary>
    Public Sub AddSourceToPJ03a(source As IEnumerable(Of SubEB137.Formula))
        SubEB1371.AddSource(source)
    End Sub

    ''' <summary>
    ''' DataTable form of the same forwarding; any conversion is left to the subreport's own
    ''' AddSource.
    ''' </summary>
    Public Sub AddSourceToPJ03a(source As DataTable)
        SubEB1371.AddSource(source)
    End Sub
End Class
End Namespace
