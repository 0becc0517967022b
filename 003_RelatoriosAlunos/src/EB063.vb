' Fills a Telerik student report with identification, filiation and address details taken from a
' simple data holder. The caller sets string properties on a Construtor instance and passes it to
' the constructor. The constructor builds the layout, applies the shared report settings and then
' copies each property into its text box.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB063
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNome As Telerik.Reporting.TextBox
    Private WithEvents txtNumProcesso As Telerik.Reporting.TextBox
    Private WithEvents txtBI_Celula As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidade As Telerik.Reporting.TextBox
    Private WithEvents txtConcelho As Telerik.Reporting.TextBox
    Private WithEvents txtDataNascimento As Telerik.Reporting.TextBox
    Private WithEvents txtNomePai As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMae As Telerik.Reporting.TextBox
    Private WithEvents txtMorada As Telerik.Reporting.TextBox
    Private WithEvents txtNLote As Telerik.Reporting.TextBox
    Private WithEvents txtLocalidade As Telerik.Reporting.TextBox
    Private WithEvents txtAndar As Telerik.Reporting.TextBox
    Private WithEvents txtCPostal As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Every value arrives as a string, so the caller must format dates and numbers beforehand. A
    ''' property left unset stays Nothing and is passed to its text box unchanged.
    ''' </summary>
    Public Class Construtor
        '' Definir Identificação do Relatório
        Public Property IDRelatorio As String = "EB063"
        Public Property NomeAluno As String
        Public Property AnoLetivo As String
        Public Property EstabelecimentoEnsino As String
        Public Property NumBI_Cedula As String
        Public Property Naturalidade As String
        Public Property ConcelhoAluno As String
        Public Property NumProcesso As String
        Public Property DataNascimento As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property MoradaAluno As String
        Public Property NumLote As String
        Public Property AndarAluno As String
        Public Property LocalidadeAluno As String
        Public Property CodigoPostalAluno As String
        Public Property NivelEnsino As String
    End Class

    ''' <summary>
    ''' The field assignments must come after InitializeComponent, because the text box fields are
    ''' declared without New and would otherwise be Nothing.
    ''' </summary>
    Public Sub New(dados As Construtor)

        InitializeComponent()

        '' *** Sempre invocar
        Utils.SetDadosComuns(Me)

        ' Each assignment copies one Construtor property into one text box. None reads another, so
        ' their order has no effect on the result.
        txtAndar.Value = dados.AndarAluno
        txtAnoLetivo.Value = dados.AnoLetivo
        txtBI_Celula.Value = dados.NumBI_Cedula
        txtConcelho.Value = dados.ConcelhoAluno
        txtCPostal.Value = dados.CodigoPostalAluno
        txtDataNascimento.Value = dados.DataNascimento
        txtEstEnsino.Value = dados.EstabelecimentoEnsino
        ' Prints "EB063" unless the caller overwrote IDRelatorio before building the report.
        txtIDRelatorio.Value = dados.IDRelatorio
        txtLocalidade.Value = dados.LocalidadeAluno
        txtMorada.Value = dados.MoradaAluno
        txtNaturalidade.Value = dados.Naturalidade
        txtNLote.Value = dados.NumLote
        txtNome.Value = dados.NomeAluno
        txtNomePai.Value = dados.NomePai
        txtNomeMae.Value = dados.NomeMae
        txtNumProcesso.Value = dados.NumProcesso
        txtEnsino.Value = dados.NivelEnsino

    End Sub

End Class
End Namespace
