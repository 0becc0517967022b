' Fills a Telerik report about one student from a Construtor object that holds plain string and
' flag properties. The constructor builds the designer layout first, then passes the report to the
' shared Utils.SetDadosComuns, then copies each Construtor value into the text box that shows it.
' Values are read only once, during construction, so callers must set them on the Construtor
' before creating the report.
Imports MilaLia.Core
Namespace Relatorios.Alunos
Partial Public Class AN21
    Inherits Telerik.Reporting.Report

    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' Carries the report's input data; properties left unset stay Nothing, while IDRelatorio and
    ''' EnsinoBasico start with defaults.
    ''' </summary>
    Public Class Construtor
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Default report code, written into txtIDRelatorio unless the caller assigns another
        ''' value.
        ''' </summary>
        Public Property IDRelatorio As String = "A021"
        Public Property NomeAluno As String
        Public Property EnsinoBasico As Boolean = True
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
        Public Property ProvinciaNatuaralidadeAluno As String
        Public Property ProvinciaMoradaAluno As String
    End Class

    ''' <summary>
    ''' dados must not be Nothing, because every property is read from it without a check.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor)


        ' Este código é necessário para o suporte do Windows Forms Designer.
        InitializeComponent()
        ' Runs after InitializeComponent so the report's controls already exist when the shared
        ' call receives the report.
        Utils.SetDadosComuns(Me)
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtBI_Celula.Value = dados.NumBI_Cedula
        Me.txtConcelho.Value = dados.ConcelhoAluno
        Me.txtDataNascimento.Value = dados.DataNascimento
        Me.txtEstEnsino.Value = dados.EstabelecimentoEnsino
        ' The report code is shown like the student fields, so a changed IDRelatorio appears on
        ' the printed report.
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtLocalidade.Value = dados.LocalidadeAluno
        Me.txtMorada.Value = dados.MoradaAluno
        Me.txtNaturalidade.Value = dados.Naturalidade
        Me.txtNome.Value = dados.NomeAluno
        Me.txtNomePai.Value = dados.NomePai
        Me.txtNomeMae.Value = dados.NomeMae
        Me.txtNumProcesso.Value = dados.NumProcesso
        Me.txtEnsino.Value = dados.NivelEnsino

        Me.txtConcelho.Value = dados.ProvinciaNatuaralidadeAluno
        Me.txtLocalidade.Value = dados.ProvinciaMoradaAluno
        ' Adicione quaisquer inicializações depois da chamada InitializeComponent().

    End Sub

End Class
End Namespace
