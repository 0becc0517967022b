' Lays out one Telerik report page of identity, address, health and contact data for a person,
' plus matching EE, Mae and Pai columns for education, employment and contacts. The constructor
' builds the designer layout and passes the report to Utils.SetDadosComuns, but binds no data.
' SetConstrutor points each text box at a property of a Construtor object through a Fields
' expression, copies IDRelatorio directly, and then makes that object the report's data source.
' The expressions are resolved against it only at render time, so callers construct the report,
' call SetConstrutor, and only then render it.
Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    ''' <summary>
    ''' Designer setup runs first so the report's items exist before the instance is handed to
    ''' Utils.SetDadosComuns; no bindings or data source are set here, so the Fields expressions
    ''' have nothing to resolve against until SetConstrutor runs.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' dados must not be Nothing, because IDRelatorio is read from it below and would throw a
    ''' NullReferenceException. Calling this again overwrites every box assigned here with
    ''' the new object's values.
    ''' </summary>
    Public Sub SetConstrutor(dados As Construtor) Implements IRelatoriosEB008.SetConstrutor
        ' Telerik reads a TextBox Value that begins with "=" as an expression, so each box is bound
        ' to its field of dados instead of given the text: data starting with that sign is printed.
        txtCC.Value = "= Fields.CC"
        ' Each string names a property of the Construtor object and is resolved only when the
        ' report renders, so the compiler does not catch a misspelt or renamed property.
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

        ' This group and the education and employment groups below come in sets of three boxes,
        ' one each for EE, Mae and Pai, and each box binds to the property with the matching
        ' suffix.
        txtReformadoEE.Value = "= Fields.ReformadoEE"
        txtReformadoMae.Value = "= Fields.ReformadoMae"
        txtReformadoPai.Value = "= Fields.ReformadoPai"

        txtPrimeiroCicloEE.Value = "= Fields.PrimeiroCicloEE"
        txtPrimeiroCicloMae.Value = "= Fields.PrimeiroCicloMae"
        txtPrimeiroCicloPai.Value = "= Fields.PrimeiroCicloPai"
        txtSecEE.Value = "= Fields.SecEE"
        txtSecMae.Value = "= Fields.SecMae"
        txtSecPai.Value = "= Fields.SecPai"
        txtSegundoCicloEE.Value = "= Fields.SegundoCicloEE"
        txtSegundoCicloMae.Value = "= Fields.SegundoCicloMae"
        txtSegundoCicloPai.Value = "= Fields.SegundoCicloPai"
        txtSemHabEE.Value = "= Fields.SemHabEE"
        txtSemHabMae.Value = "= Fields.SemHabMae"
        txtSemHabPai.Value = "= Fields.SemHabPai"
        ' Box and property names differ here: the txtLicenc boxes read the Licen properties, so a
        ' rename must follow the property name in the string, not the control name.
        txtLicencEE.Value = "= Fields.LicenEE"
        txtLicencMae.Value = "= Fields.LicenMae"
        txtLicencPai.Value = "= Fields.LicenPai"
        txtPosGradEE.Value = "= Fields.PosGradEE"
        txtPosGradMae.Value = "= Fields.PosGradMae"
        txtPosGradPai.Value = "= Fields.PosGradPai"
        txtMestrEE.Value = "= Fields.MestrEE"
        txtMestrMae.Value = "= Fields.MestrMae"
        txtMestrPai.Value = "= Fields.MestrPai"

        txtCodigoPostal.Value = "= Fields.CodigoPostal"
        txtResidencia.Value = "= Fields.Residencia"
        txtMorada_Concelho.Value = "= Fields.Morada_Concelho"
        txtMorada_Distrito.Value = "= Fields.Morada_Distrito"
        ' Unlike its two neighbours, txtMorada_Freguesia reads Freguesia, not Morada_Freguesia.
        txtMorada_Freguesia.Value = "= Fields.Freguesia"


        txtProfissaoEE.Value = "= Fields.ProfissaoEE"
        txtProfissaoMae.Value = "= Fields.ProfissaoMae"
        txtProfissaoPai.Value = "= Fields.ProfissaoPai"

        txtTelefoneEE.Value = "= Fields.TelefoneEE"
        txtTelfMae.Value = "= Fields.TelefoneMae"
        txtTelfPai.Value = "= Fields.TelefonePai"

        txtOutraEE.Value = "= Fields.OutraEE"
        txtOutraHabEE.Value = "= Fields.OutraHabEE"
        txtOutraHabPai.Value = "= Fields.OutraHabPai"
        txtOutrHabMae.Value = "= Fields.OutraHabMae"
        txtOutraMae.Value = "= Fields.OutraMae"
        txtOutraPai.Value = "= Fields.OutraPai"

        ' These three boxes show the person's own contacts and bind to properties without an EE,
        ' Mae or Pai suffix. txtOutrosEmail uses the upper-case name EMAIL.
        txtOutrosTelemovel.Value = "= Fields.Telemovel"
        txtOutrosTelf.Value = "= Fields.Telefone"
        txtOutrosEmail.Value = "= Fields.EMAIL"

        txtEmailEE.Value = "= Fields.EmailEE"
        txtEmailMae.Value = "= Fields.EmailMae"
        txtEmailPai.Value = "= Fields.EmailPai"

        ' txtTemPC reads TCEC, and txtTemNet further down reads TIEC, so these box names give no
        ' hint of the bound property.
        txtTemPC.Value = "= Fields.TCEC"


        txtTerceiroCicloEE.Value = "= Fields.TerceiroCicloEE"
        txtTerceiroCicloMae.Value = "= Fields.TerceiroCicloMae"
        txtTerceiroCicloPai.Value = "= Fields.TerceiroCicloPai"


        txtTrabContaOutremEE.Value = "= Fields.TrabContaOutremEE"
        txtTrabContaOutremMae.Value = "= Fields.TrabContaOutremMae"
        txtTrabContaOutremPai.Value = "= Fields.TrabContaOutremPai"

        ' In this group and the next, the control names vary (Emp/Empr, Isolada/Isolado), while
        ' the bound properties keep the full Empregador and Isolado forms.
        txtTrabContaPropriaEmpEE.Value = "= Fields.TrabContaPropriaEmpregadorEE"
        txtTrabContaPropriaEmpPai.Value = "= Fields.TrabContaPropriaEmpregadorPai"
        txtTrabContaPropriaEmprMae.Value = "= Fields.TrabContaPropriaEmpregadorMae"

        txtTrabContaPropriaIsoladaEE.Value = "= Fields.TrabContaPropriaIsoladoEE"
        txtTrabContaPropriaIsoladoMae.Value = "= Fields.TrabContaPropriaIsoladoMae"
        txtTrabContaPropriaIsoladoPai.Value = "= Fields.TrabContaPropriaIsoladoPai"

        txtDoutEE.Value = "= Fields.DoutEE"
        txtDoutMae.Value = "= Fields.DoutMae"
        txtDoutPai.Value = "= Fields.DoutPai"

        ' The txtDesemp boxes bind to the Desempr properties.
        txtDesempEE.Value = "= Fields.DesemprEE"
        txtDesempMae.Value = "= Fields.DesemprMae"
        txtDesempPai.Value = "= Fields.DesemprPai"

        ' txtDomesticaMae reads DomesticoMae, the same stem as its EE and Pai siblings.
        txtDomesticaMae.Value = "= Fields.DomesticoMae"
        txtDomesticoEE.Value = "= Fields.DomesticoEE"
        txtDomesticoPai.Value = "= Fields.DomesticoPai"


        txtBacharEE.Value = "= Fields.BacharEE"
        txtBacharMae.Value = "= Fields.BacharMae"
        txtBacharPai.Value = "= Fields.BacharPai"

        txtSistemaSaude.Value = "= Fields.SistemaSaude"
        txtNumBeneficiario.Value = "= Fields.NumBeneficiario"
        txtNumCGA.Value = "= Fields.NumCGA"

        txtValidade.Value = "= Fields.ArquivoIdentificacao"
        txtNIF.Value = "= Fields.NIF"
        txtNIFEE.Value = "= Fields.NIFEE"
        txtNIFMae.Value = "= Fields.NIFMae"
        txtNIFPai.Value = "= Fields.NIFPai"

        txtNumProcesso.Value = "= Fields.NumProcesso"
        txtNumSS.Value = "= Fields.NumSS"

        ' The txtEstudant boxes bind to the Estudan properties.
        txtEstudantEE.Value = "= Fields.EstudanEE"
        txtEstudantMae.Value = "= Fields.EstudanMae"
        txtEstudantPai.Value = "= Fields.EstudanPai"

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
        txtGrauParentesco.Value = "= Fields.GrauParentescoEE"
        txtResidenciaEE.Value = "= Fields.ResidenciaEE"
        txtCodigoPostalEE.Value = "= Fields.CodPostalEE"
        ' This is the only box given a value copied now rather than an expression, so it keeps the
        ' value IDRelatorio had at this call even if dados changes before rendering.
        txtIDRelatorio.Value = dados.IDRelatorio
        ' This is set after all the bindings; the expressions are strings evaluated later against
        ' this object, so their order relative to this line has no effect, but it must be set
        ' before the report is rendered.
        Me.DataSource = dados
    End Sub

End Class
End Namespace
