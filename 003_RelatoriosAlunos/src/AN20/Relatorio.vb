' Fills a Telerik report about one pupil from a single Construtor object. The constructor builds
' the layout and then passes the finished report to Utils.SetDadosComuns. Callers then call
' SetConstrutor, which copies each Construtor property into its matching text box and finally
' makes the same object the report's DataSource. Each item's Value therefore holds what the
' Construtor contained at the moment SetConstrutor ran.
Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These items are declared WithEvents so that handlers in this class can attach to them with
    ''' Handles clauses; SetConstrutor writes the Value of most of them.
    ''' </summary>
    Private WithEvents txtNomeEE As Telerik.Reporting.TextBox
    Private WithEvents txtTelefoneEE As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEE As Telerik.Reporting.TextBox
    Private WithEvents txtNIFEE As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoEE As Telerik.Reporting.TextBox
    Private WithEvents txtEntEmpPai As Telerik.Reporting.TextBox
    Private WithEvents txtEntEmpMAe As Telerik.Reporting.TextBox
    ''' <summary>
    ''' SetConstrutor does not assign the three picture boxes or txtNomeEscola, so their content is
    ''' left to InitializeComponent and to the Utils.SetDadosComuns call in the constructor.
    ''' </summary>
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The order matters: InitializeComponent creates every report item, so Utils.SetDadosComuns
    ''' receives a report whose items already exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Report Designer.
        InitializeComponent()

        'Add any constructor code after InitializeComponent() call.
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' The method copies the Construtor into the layout, one property per text box, with no checks.
    ''' If dados is Nothing, the first property read throws a NullReferenceException, and no item is
    ''' filled.
    ''' </summary>
    Public Sub SetConstrutor(ByVal dados As Construtor)

        txtCC.Value = dados.CC
        txtDataNascimento.Value = dados.DataNascimento
        txtNomeEE.Value = dados.NomeEE
        txtNome.Value = dados.Nome
        txtNomeMae.Value = dados.NomeMae
        txtNomePai.Value = dados.NomePai
        txtNacionalidade.Value = dados.Nacionalidade
        txtNacionalidadeEE.Value = dados.NacionalidadeEE
        txtNacionalidadeMae.Value = dados.NacionalidadeMae
        txtNaturalidadePai.Value = dados.NaturalidadePai
        txtNacionalidadePai.Value = dados.NacionalidadePai
        txtNaturalidade.Value = dados.Naturalidade
        txtNaturalidadeMae.Value = dados.NaturalidadeMae
        txtNaturalidadeEE.Value = dados.NaturalidadeEE
        ' From here most fields come in groups of three with the suffixes EE, Mae and Pai, one
        ' text box per suffix for each category. A new category in Construtor needs one assignment
        ' per suffix to appear for each person.
        txtReformadoEE.Value = dados.ReformadoEE
        txtReformadoMae.Value = dados.ReformadoMae
        txtReformadoPai.Value = dados.ReformadoPai
        txtPrimeiroCicloEE.Value = dados.PrimeiroCicloEE
        txtPrimeiroCicloMae.Value = dados.PrimeiroCicloMae
        txtPrimeiroCicloPai.Value = dados.PrimeiroCicloPai
        txtSecEE.Value = dados.SecEE
        txtSecMae.Value = dados.SecMae
        txtSecPai.Value = dados.SecPai
        txtSegundoCicloEE.Value = dados.SegundoCicloEE
        txtSegundoCicloMae.Value = dados.SegundoCicloMae
        txtSegundoCicloPai.Value = dados.SegundoCicloPai
        txtSemHabEE.Value = dados.SemHabEE
        txtSemHabMae.Value = dados.SemHabMae
        txtSemHabPai.Value = dados.SemHabPai
        txtLicencEE.Value = dados.LicenEE
        txtLicencMae.Value = dados.LicenMae
        txtLicencPai.Value = dados.LicenPai
        txtPosGradEE.Value = dados.PosGradEE
        txtPosGradMae.Value = dados.PosGradMae
        txtPosGradPai.Value = dados.PosGradPai
        txtMestrEE.Value = dados.MestrEE
        txtMestrMae.Value = dados.MestrMae
        txtMestrPai.Value = dados.MestrPai
        txtCodigoPostal.Value = dados.CodigoPostal
        txtResidencia.Value = dados.Residencia
        txtCodigoPostalEE.Value = dados.CodPostalEE
        txtResidenciaEE.Value = dados.ResidenciaEE
        txtProfissaoEE.Value = dados.ProfissaoEE
        txtProfissaoMae.Value = dados.ProfissaoMae
        txtProfissaoPai.Value = dados.ProfissaoPai

        txtTelefoneEE.Value = dados.TelefoneEE
        txtTelfMae.Value = dados.TelefoneMae
        txtTelfPai.Value = dados.TelefonePai
        txtOutraEE.Value = dados.OutraEE
        txtOutraHabEE.Value = dados.OutraHabEE
        txtOutraHabPai.Value = dados.OutraHabPai
        txtOutrHabMae.Value = dados.OutraHabMae
        txtOutraMae.Value = dados.OutraMae
        txtOutraPai.Value = dados.OutraPai
        ' These contact fields have no suffix and read the unsuffixed Construtor properties
        ' Telemovel, Telefone and EMAIL. They are separate from the EE, Mae and Pai contacts
        ' above.
        txtOutrosTelemovel.Value = dados.Telemovel
        txtOutrosTelf.Value = dados.Telefone
        txtOutrosEmail.Value = dados.EMAIL
        txtEmailEE.Value = dados.EmailEE
        txtEmailMae.Value = dados.EmailMae
        txtEmailPai.Value = dados.EmailPai
        txtTerceiroCicloEE.Value = dados.TerceiroCicloEE
        txtTerceiroCicloMae.Value = dados.TerceiroCicloMae
        txtTerceiroCicloPai.Value = dados.TerceiroCicloPai
        txtTrabContaOutremEE.Value = dados.TrabContaOutremEE
        txtTrabContaOutremMae.Value = dados.TrabContaOutremMae
        txtTrabContaOutremPai.Value = dados.TrabContaOutremPai
        txtTrabContaPropriaEmpEE.Value = dados.TrabContaPropriaEmpregadorEE
        txtTrabContaPropriaEmpPai.Value = dados.TrabContaPropriaEmpregadorPai
        txtTrabContaPropriaEmprMae.Value = dados.TrabContaPropriaEmpregadorMae
        txtTrabContaPropriaIsoladaEE.Value = dados.TrabContaPropriaIsoladoEE
        txtTrabContaPropriaIsoladoMae.Value = dados.TrabContaPropriaIsoladoMae
        txtTrabContaPropriaIsoladoPai.Value = dados.TrabContaPropriaIsoladoPai
        txtDoutEE.Value = dados.DoutEE
        txtDoutMae.Value = dados.DoutMae
        txtDoutPai.Value = dados.DoutPai
        txtDesempEE.Value = dados.DesemprEE
        txtDesempMae.Value = dados.DesemprMae
        txtDesempPai.Value = dados.DesemprPai
        txtDomesticaMae.Value = dados.DomesticoMae
        txtDomesticoEE.Value = dados.DomesticoEE
        txtDomesticoPai.Value = dados.DomesticoPai
        txtBacharEE.Value = dados.BacharEE
        txtBacharMae.Value = dados.BacharMae
        txtBacharPai.Value = dados.BacharPai
        txtSistemaSaude.Value = dados.SistemaSaude
        txtNumBeneficiario.Value = dados.NumBeneficiario
        txtValidade.Value = dados.ArquivoIdentificacao
        txtNIF.Value = dados.NIF
        txtNIFEE.Value = dados.NIFEE
        txtNIFMae.Value = dados.NIFMae
        txtNIFPai.Value = dados.NIFPai
        txtNumProcesso.Value = dados.NumProcesso
        txtEstudantEE.Value = dados.EstudanEE
        txtEstudantMae.Value = dados.EstudanMae
        txtEstudantPai.Value = dados.EstudanPai
        txtEscola.Value = dados.Escola
        txtCodPostalMae.Value = dados.CodPostalMae
        txtCodPostalPai.Value = dados.CodPostalPai
        txtResidenciaMae.Value = dados.ResidenciaMae
        txtResidenciaPai.Value = dados.ResidenciaPai
        txtSexo.Value = dados.Sexo
        txtValidade.Value = dados.Validade
        ' The caption is the document code followed by a colon, so a SiglaDoc of "CC" gives "CC:".
        ' The label changes with the document type held in dados and is not fixed in the layout.
        txt_CC.Value = dados.SiglaDoc + ":"
        ' The observations text goes into the item named TextBox153.
        TextBox153.Value = dados.Obs
        txtEntEmpPai.Value = dados.EntidadePatronalPai
        txtEntEmpMAe.Value = dados.EntidadePatronalMae
        txtGrauParentesco.Value = dados.GrauParentescoEE
        txtIDRelatorio.Value = dados.IDRelatorio

        ' DataSource is set last, after every direct assignment, so any binding expressions in the
        ' report resolve against the same Construtor that filled the text boxes.
        Me.DataSource = dados

    End Sub

End Class
End Namespace
