Imports Telerik.Reporting
Imports Relatorios.Alunos.EB008

Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNumProcesso As Telerik.Reporting.TextBox
    Private WithEvents txtNome As Telerik.Reporting.TextBox
    Private WithEvents txtSexo As Telerik.Reporting.TextBox
    Private WithEvents txtDataNascimento As Telerik.Reporting.TextBox
    Private WithEvents txtCC As Telerik.Reporting.TextBox
    Private WithEvents txtNIF As Telerik.Reporting.TextBox
    Private WithEvents txtValidade As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMae As Telerik.Reporting.TextBox
    Private WithEvents txtSistemaSaude As Telerik.Reporting.TextBox
    Private WithEvents txtNumBeneficiario As Telerik.Reporting.TextBox
    Private WithEvents txtNumSS As Telerik.Reporting.TextBox
    Private WithEvents txtNumCGA As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoEE As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNIFEE As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEE As Telerik.Reporting.TextBox
    Private WithEvents txtTelefoneEE As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtEmailMae As Telerik.Reporting.TextBox
    Private WithEvents txtNIFMae As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtTelfMae As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Every instance is built with the shared settings applied before any record is assigned. A
    ''' caller should create the report and then call SetConstrutor once with the student's data.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' This runs after InitializeComponent, so the report's designer-created items already
        ' exist when Me is handed over.
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' Copies each field of the record into its text box as a fixed value. dados must not be
    ''' Nothing, because the first line already reads a property from it and would throw
    ''' NullReferenceException.
    ''' </summary>
    Public Sub SetConstrutor(ByVal dados As Construtor) Implements IRelatoriosEB008.SetConstrutor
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
        txtCodigoPostal.Value = dados.CodigoPostal
        txtResidencia.Value = dados.Residencia
        txtMorada_Concelho.Value = dados.Morada_Concelho
        txtMorada_Distrito.Value = dados.Morada_Distrito
        ' The parish comes from Freguesia, not from a Morada_ property like the other address
        ' parts beside it.
        txtMorada_Freguesia.Value = dados.Freguesia
        txtProfissaoEE.Value = dados.ProfissaoEE
        txtProfissaoMae.Value = dados.ProfissaoMae
        txtProfissaoPai.Value = dados.ProfissaoPai
        txtTelefoneEE.Value = dados.TelefoneEE
        txtTelfMae.Value = dados.TelefoneMae
        txtTelfPai.Value = dados.TelefonePai
        txtOutrosTelemovel.Value = dados.Telemovel
        txtOutrosTelf.Value = dados.Telefone
        txtOutrosEmail.Value = dados.EMAIL
        txtEmailEE.Value = dados.EmailEE
        txtEmailMae.Value = dados.EmailMae
        txtEmailPai.Value = dados.EmailPai
        ' The computer box reads TCEC and the internet box, further down, reads TIEC. These names
        ' do not match the box names, so check this pairing when renaming either side.
        txtTemPC.Value = dados.TCEC
        txtSistemaSaude.Value = dados.SistemaSaude
        txtNumBeneficiario.Value = dados.NumBeneficiario
        txtNumCGA.Value = dados.NumCGA
        txtValidade.Value = dados.ArquivoIdentificacao
        txtNIF.Value = dados.NIF
        txtNIFEE.Value = dados.NIFEE
        txtNIFMae.Value = dados.NIFMae
        txtNIFPai.Value = dados.NIFPai
        txtNumProcesso.Value = dados.NumProcesso
        txtNumSS.Value = dados.NumSS
        txtEscola.Value = dados.Escola
        txtCodPostalMae.Value = dados.CodPostalMae
        txtCodPostalPai.Value = dados.CodPostalPai
        txtResidenciaMae.Value = dados.ResidenciaMae
        txtResidenciaPai.Value = dados.ResidenciaPai
        txtObs.Value = dados.Obs
        txtSexo.Value = dados.Sexo
        txtEntEmpPai.Value = dados.EntidadeEmpregadoraPai
        txtEntEmpMAe.Value = dados.EntidadeEmpregadoraMae
        txtTemNet.Value = dados.TIEC
        txtValidade.Value = dados.Validade
        txtHabLiterariasPai.Value = dados.HabilitacoesLiterariasPai
        txtHabLiterariasMae.Value = dados.HabilitacoesLiterariasMae
        txtSituacaoProfissionalPai.Value = dados.SituacaoProfissionalPai
        txtSituacaoProfissionalMae.Value = dados.SituacaoProfissionalMae
        ' Each yes/no pair is filled from two separate properties, and nothing here keeps them
        ' exclusive. The record must supply consistent values, or both boxes may show a mark.
        txtIrmaoSim.Value = dados.IrmaoSim
        txtIrmaoNao.Value = dados.IrmaoNao
        txtNomesIrmaos.Value = dados.NomesIrmaos
        txtNatacaoFacultativaSim.Value = dados.NatacaoFacultativaSim
        txtNatacaoFacultativaNao.Value = dados.NatacaoFacultativaNao
        ' The meal and transport choices likewise take one property per box. Any rule that only
        ' one option per group is marked has to hold in the data passed in.
        txtSoAlmoco.Value = dados.SoAlmoco
        txtCompleta.Value = dados.Completa
        txttrazDeCasa.Value = dados.trazDeCasa
        txtVaiACasa.Value = dados.VaiACasa
        txtTransParticular.Value = dados.TransParticular
        txtTransColegio.Value = dados.TransColegio
        txtGrauParentesco.Value = dados.GrauParentescoEE
        txtResidenciaEE.Value = dados.ResidenciaEE
        txtCodigoPostalEE.Value = dados.CodPostalEE
        txtIDRelatorio.Value = dados.IDRelatorio
        ' The record is bound as the report's data source after all boxes have their direct
        ' values. Any expressions in the report definition then resolve against this same object.
        Me.DataSource = dados
    End Sub
End Class
End Namespace
