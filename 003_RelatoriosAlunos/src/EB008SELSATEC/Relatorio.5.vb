' Fills one student report layout built on Telerik Reporting, which callers use through
' IRelatoriosEB008. The constructor lays out the report and passes it to Utils.SetDadosComuns. A
' caller then passes a Construtor to SetConstrutor, which gives each text box a Fields expression
' and a fixed report ID. It then sets the Construtor itself as DataSource, so the expressions are
' resolved against it when the report renders. SetConstrutor must therefore run before the report
' is rendered.
Imports Telerik.Reporting
Imports Relatorios.Alunos.EB008

Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    ''' <summary>
    ''' Every box in this block is given its binding in SetConstrutor. WithEvents lets Handles
    ''' clauses in the class attach to each box's events.
    ''' </summary>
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
    ''' Utils.SetDadosComuns receives the report only after InitializeComponent has run, so it works
    ''' on the designed layout rather than an empty report.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' Binds each text box to its field of the record, so a stored text that begins with "=" prints
    ''' as it is. dados must not be Nothing, because IDRelatorio is read from it below and would
    ''' throw NullReferenceException.
    ''' </summary>
    Public Sub SetConstrutor(ByVal dados As Construtor) Implements IRelatoriosEB008.SetConstrutor
        ' A Value string starting with "=" is a Telerik expression, evaluated at render time
        ' rather than here. For example, Fields.CC resolves to the CC member of the Construtor set
        ' as DataSource below, so every name after "Fields." must exist on that object.
        txtCC.Value = "= Fields.CC"
        txtDataNascimento.Value = "= Fields.DataNascimento"
        txtNomeEE.Value = "= Fields.NomeEE"
        txtNome.Value = "= Fields.Nome"
        txtNomeMae.Value = "= Fields.NomeMae"
        txtNomePai.Value = "= Fields.NomePai"
        txtNacionalidade.Value = "= Fields.Nacionalidade"
        txtNacionalidadeEE.Value = "= Fields.NacionalidadeEE"
        txtNacionalidadeMae.Value = "= Fields.NacionalidadeMae"
        txtNaturalidadePai.Value = "= Fields.NaturalidadePai"
        txtNacionalidadePai.Value = "= Fields.NacionalidadePai"
        txtNaturalidade.Value = "= Fields.Naturalidade"
        txtNaturalidadeMae.Value = "= Fields.NaturalidadeMae"
        txtNaturalidadeEE.Value = "= Fields.NaturalidadeEE"
        txtCodigoPostal.Value = "= Fields.CodigoPostal"
        txtResidencia.Value = "= Fields.Residencia"
        txtMorada_Concelho.Value = "= Fields.Morada_Concelho"
        txtMorada_Distrito.Value = "= Fields.Morada_Distrito"
        ' This box reads Fields.Freguesia rather than a Morada_ name like its neighbours, so the
        ' record must expose a member called Freguesia.
        txtMorada_Freguesia.Value = "= Fields.Freguesia"
        txtProfissaoEE.Value = "= Fields.ProfissaoEE"
        txtProfissaoMae.Value = "= Fields.ProfissaoMae"
        txtProfissaoPai.Value = "= Fields.ProfissaoPai"
        txtTelefoneEE.Value = "= Fields.TelefoneEE"
        ' Box and field names differ here and in several lines below (TelefoneMae, Telemovel,
        ' EntidadeEmpregadoraMae, CodPostalEE). Only the text after "Fields." has to match a
        ' member of the record; the box name does not.
        txtTelfMae.Value = "= Fields.TelefoneMae"
        txtTelfPai.Value = "= Fields.TelefonePai"
        txtOutrosTelemovel.Value = "= Fields.Telemovel"
        txtOutrosTelf.Value = "= Fields.Telefone"
        txtOutrosEmail.Value = "= Fields.EMAIL"
        txtEmailEE.Value = "= Fields.EmailEE"
        txtEmailMae.Value = "= Fields.EmailMae"
        txtEmailPai.Value = "= Fields.EmailPai"
        txtTemPC.Value = "= Fields.TCEC"
        txtSistemaSaude.Value = "= Fields.SistemaSaude"
        txtNumBeneficiario.Value = "= Fields.NumBeneficiario"
        txtNumCGA.Value = "= Fields.NumCGA"
        ' txtValidade is assigned again further down, to Fields.Validade. The later assignment is
        ' the one in force when the report renders, so this binding to ArquivoIdentificacao has no
        ' effect on the output.
        txtValidade.Value = "= Fields.ArquivoIdentificacao"
        txtNIF.Value = "= Fields.NIF"
        txtNIFEE.Value = "= Fields.NIFEE"
        txtNIFMae.Value = "= Fields.NIFMae"
        txtNIFPai.Value = "= Fields.NIFPai"
        txtNumProcesso.Value = "= Fields.NumProcesso"
        txtNumSS.Value = "= Fields.NumSS"
        txtEscola.Value = "= Fields.Escola"
        txtCodPostalMae.Value = "= Fields.CodPostalMae"
        txtCodPostalPai.Value = "= Fields.CodPostalPai"
        txtResidenciaMae.Value = "= Fields.ResidenciaMae"
        txtResidenciaPai.Value = "= Fields.ResidenciaPai"
        txtObs.Value = "= Fields.Obs"
        txtSexo.Value = "= Fields.Sexo"
        txtEntEmpPai.Value = "= Fields.EntidadeEmpregadoraPai"
        txtEntEmpMAe.Value = "= Fields.EntidadeEmpregadoraMae"
        txtTemNet.Value = "= Fields.TIEC"
        txtValidade.Value = "= Fields.Validade"
        txtHabLiterariasPai.Value = "= Fields.HabilitacoesLiterariasPai"
        txtHabLiterariasMae.Value = "= Fields.HabilitacoesLiterariasMae"
        txtSituacaoProfissionalPai.Value = "= Fields.SituacaoProfissionalPai"
        txtSituacaoProfissionalMae.Value = "= Fields.SituacaoProfissionalMae"
        txtIrmaoSim.Value = "= Fields.IrmaoSim"
        txtIrmaoNao.Value = "= Fields.IrmaoNao"
        txtNomesIrmaos.Value = "= Fields.NomesIrmaos"
        txtNatacaoFacultativaSim.Value = "= Fields.NatacaoFacultativaSim"
        txtNatacaoFacultativaNao.Value = "= Fields.NatacaoFacultativaNao"
        txtSoAlmoco.Value = "= Fields.SoAlmoco"
        txtCompleta.Value = "= Fields.Completa"
        txttrazDeCasa.Value = "= Fields.trazDeCasa"
        txtVaiACasa.Value = "= Fields.VaiACasa"
        txtTransParticular.Value = "= Fields.TransParticular"
        txtTransColegio.Value = "= Fields.TransColegio"
        txtGrauParentesco.Value = "= Fields.GrauParentescoEE"
        txtResidenciaEE.Value = "= Fields.ResidenciaEE"
        txtCodigoPostalEE.Value = "= Fields.CodPostalEE"
        ' Unlike the boxes above, this box takes the value of dados.IDRelatorio at the moment of
        ' the call. A change made to dados afterwards does not reach it, while the Fields
        ' expressions read the record only at render time.
        txtIDRelatorio.Value = dados.IDRelatorio
        ' The record is bound as the report's data source after all boxes have their fields. Those
        ' and any expressions in the report definition then resolve against this same object.
        Me.DataSource = dados
    End Sub
End Class
End Namespace
