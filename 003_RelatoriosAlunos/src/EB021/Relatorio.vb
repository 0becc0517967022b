' Builds a Telerik student-record report from a Construtor object, copying each of its values into
' a text box on the report layout. The constructor must run InitializeComponent before any
' assignment, because that call creates the controls the assignments write to. SetToReport
' supplies a separate Formula object as the report's DataSource, so data bound at render time,
' such as the student photo, comes from it rather than from the constructor. The two inputs are
' independent: text comes from Construtor and bound data comes from Formula.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports Telerik.Reporting

Namespace Relatorios.Alunos.EB021
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Each declared text box receives exactly one constructor assignment. WithEvents lets methods
    ''' attach to the control's events through Handles clauses.
    ''' </summary>
    Private WithEvents txtNumProcesso As Telerik.Reporting.TextBox
    Private WithEvents txtSexo As Telerik.Reporting.TextBox
    Private WithEvents txtDataNascimento As Telerik.Reporting.TextBox
    Private WithEvents txtAnoTurma As Telerik.Reporting.TextBox
    Private WithEvents txtTelfAluno As Telerik.Reporting.TextBox
    Private WithEvents txtTelmAluno As Telerik.Reporting.TextBox
    Private WithEvents txtEmailAluno As Telerik.Reporting.TextBox
    Private WithEvents txtNumBI As Telerik.Reporting.TextBox
    Private WithEvents txtArquivoBI As Telerik.Reporting.TextBox
    Private WithEvents txtEmissaoBI As Telerik.Reporting.TextBox
    Private WithEvents txtValidadeBI As Telerik.Reporting.TextBox
    Private WithEvents txtCedula As Telerik.Reporting.TextBox
    Private WithEvents txtPassaporte As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNFiscal As Telerik.Reporting.TextBox
    Private WithEvents txtNBeneficiario As Telerik.Reporting.TextBox
    Private WithEvents txtSSaude As Telerik.Reporting.TextBox
    Private WithEvents txtNISS As Telerik.Reporting.TextBox
    Private WithEvents txtVacina As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaAluno As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
    Private WithEvents txtEscalaoSubs As Telerik.Reporting.TextBox
    Private WithEvents txtNumElementosAgregFamiliar As Telerik.Reporting.TextBox
    Private WithEvents txtNecessidadesEspeciais As Telerik.Reporting.TextBox
    Private WithEvents txtLEI As Telerik.Reporting.TextBox
    Private WithEvents txtLEII As Telerik.Reporting.TextBox
    Private WithEvents txtTemPC As Telerik.Reporting.TextBox
    Private WithEvents txtTemInternet As Telerik.Reporting.TextBox
    Private WithEvents txtCodPostalEE As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEE As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEE As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The constructor needs a fully populated Construtor, since every property is read without a
    ''' null check. The report keeps no reference to dados after construction.
    ''' </summary>
    Public Sub New(dados As Construtor)
        InitializeComponent()
        ' This runs after InitializeComponent so it can reach the created controls. It runs before
        ' the field assignments, so any of those text boxes it sets are then overwritten by the
        ' values below.
        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value() = dados.AnoLetivo
        ' The pattern places the three year/class entries on separate lines joined by vbNewLine.
        ' For example, values A, B and C render as three stacked lines in one box, with no blank
        ' line unless an entry is empty.
        txtAnoTurma.Value() = "{0}{1}{2}{3}{4}".FormatWith(dados.AnoTurmaNumOrdem_1, vbNewLine, dados.AnoTurmaNumOrdem_2, vbNewLine, dados.AnoTurmaNumOrdem_3)
        txtArquivoBI.Value() = dados.ArquivoBI
        txtCedula.Value() = dados.Cedula
        txtCodigoPostal.Value() = dados.CodigoPostal
        ' Some Construtor names differ from their box names, such as ContatoPai into
        ' txtContactoPai or EscalaeSubsidio into txtEscalaoSubs. Check the pairing here, not the
        ' names, when mapping a field.
        txtContactoPai.Value() = dados.ContatoPai
        txtContatoEE.Value() = dados.ContatoEE
        txtContatoMae.Value() = dados.ContatoMae
        txtDataNascimento.Value() = dados.DataNascimento
        txtEmailAluno.Value() = dados.EmailAluno
        txtEmissaoBI.Value() = dados.EmissaoBI
        txtEmpregoPai.Value() = dados.SituacaoEmpregoPai
        txtEscalaoSubs.Value() = dados.EscalaeSubsidio
        txtLEI.Value() = dados.LEI
        txtLEII.Value() = dados.LEII
        txtEscola.Value() = dados.Escola
        txtFormacaoAcademicaEE.Value() = dados.FormacaoAcademicaEE
        txtFormacaoAcademicaMae.Value() = dados.FormacaoAcademicaMae
        txtFormacaoAcademicaPai.Value() = dados.FormacaoAcademicaPai
        txtIDRelatorio.Value() = dados.IDRelatorio
        txtMoradaAluno.Value() = dados.MoradaAluno
        txtNacionalidade.Value() = dados.Nacionalidade
        txtNacionalidadeEE.Value() = dados.NacionalidadeEE
        txtNacionalidadeMae.Value() = dados.NacionalidadeMae
        txtNacionalidadePai.Value() = dados.NacionalidadePai
        txtNBeneficiario.Value() = dados.NBeneficiario
        txtNaturalidade.Value() = dados.Naturalidade
        txtNaturalidadeEE.Value() = dados.NaturalidadeEE
        txtNaturalidadeMae.Value() = dados.NaturalidadeMae
        txtNaturalidadePai.Value() = dados.NaturalidadePai
        txtNecessidadesEspeciais.Value() = dados.NecessidadesEducEspeciais
        txtNFiscal.Value() = dados.NFiscal
        txtNISS.Value() = dados.NISS
        txtNomeAluno.Value() = dados.NomeAluno
        txtNomeEE.Value() = dados.NomeEE
        txtNomeMae.Value() = dados.NomeMae
        txtNomePai.Value() = dados.NomePai
        txtNumBI.Value() = dados.NumBI
        txtNumElementosAgregFamiliar.Value() = dados.NumElemAgregadoFamiliar
        txtNumProcesso.Value() = dados.NumProcesso
        ' This box combines two values. A relationship R and a guardian name N give "R - N", while
        ' txtNomeEE separately shows the name alone.
        txtParentescoEENomeEE.Value() = "{0} - {1}".FormatWith(dados.ParentescoEE, dados.NomeEE)
        txtPassaporte.Value() = dados.Passaporte
        txtProfissaoEE.Value() = dados.ProfissaoEE
        txtProfissaoMae.Value() = dados.ProfissaoMae
        txtProfissaoPai.Value() = dados.ProfissaoPai
        txtSexo.Value() = dados.Sexo
        txtSSaude.Value() = dados.SSaude
        txtValidadeBI.Value() = dados.ValidadeBI
        txtVacina.Value() = dados.ValidadeVacina
        txtTelfAluno.Value() = dados.TelfAluno
        txtTelmAluno.Value() = dados.TelmAluno
        txtTemInternet.Value() = dados.TemInternetCasa
        txtTemPC.Value() = dados.TemComputadorCasa
        txtSituacaoEmpregoMae.Value() = dados.SituacaoEmpregoMae
        txtSituacaoEmpregoEE.Value() = dados.SituacaoEmpregoEE
        txtMoradaEE.Value() = dados.MoradaEE
        txtCodPostalEE.Value() = dados.CodPostalEE
        txtEmailEE.Value() = dados.EmailEE
        ' A colon is appended so the value works as a label for the identity-document number. A
        ' type T shows as "T:", and an empty type shows as ":" alone.
        txtTipoDocIdent.Value() = dados.TipoDocIdent & ":"
    End Sub
    ''' <summary>
    ''' The item is assigned, not copied. Changes to it before rendering are seen by the report's
    ''' data bindings. Calling this again replaces the previous source.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)
        DataSource = item
    End Sub
End Class

''' <summary>
''' Formula serves only as the report's data source object. It carries the binding-only data that
''' the constructor does not set.
''' </summary>
Public Class Formula

    ''' <summary>
    ''' This is the student photo exposed to the report's bindings. It may be left unset, in which
    ''' case the bound picture has no image.
    ''' </summary>
    Property FotoAluno As System.Drawing.Image
End Class
End Namespace
