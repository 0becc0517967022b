Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' dados must not be Nothing, because the first line already reads a property from it and would
    ''' throw a NullReferenceException. Calling this again overwrites every box assigned here with
    ''' the new object's values.
    ''' </summary>
    Public Sub SetConstrutor(dados As Construtor) Implements IRelatoriosEB008.SetConstrutor
        ' Telerik reads a TextBox Value that begins with "=" as an expression. Data starting with
        ' that sign is evaluated instead of printed as text.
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

        ' Each status and level in this method fills three boxes, one each for Pai, Mae and EE.
        ' When adding a row, set all three, or that row stays blank in the missing column.
        txtReformadoEE.Value = dados.ReformadoEE
        txtReformadoMae.Value = dados.ReformadoMae
        txtReformadoPai.Value = dados.ReformadoPai

        ' The education levels are split between this block and the TerceiroCiclo, Dout and Bachar
        ' groups further down. The order of assignment does not matter here, because each line
        ' writes a different box.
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
        txtMorada_Concelho.Value = dados.Morada_Concelho
        txtMorada_Distrito.Value = dados.Morada_Distrito
        ' The box name has the Morada_ prefix, but the source property is plain Freguesia, unlike
        ' the district and municipality lines above it.
        txtMorada_Freguesia.Value = dados.Freguesia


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

        ' The Outros boxes take the unsuffixed Telemovel, Telefone and EMAIL properties, not the
        ' Pai, Mae or EE ones.
        txtOutrosTelemovel.Value = dados.Telemovel
        txtOutrosTelf.Value = dados.Telefone
        txtOutrosEmail.Value = dados.EMAIL

        txtEmailEE.Value = dados.EmailEE
        txtEmailMae.Value = dados.EmailMae
        txtEmailPai.Value = dados.EmailPai

        ' txtTemPC takes TCEC. Its companion txtTemNet is set further down from TIEC, so both
        ' names must be kept in step with Construtor.
        txtTemPC.Value = dados.TCEC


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
        txtNumCGA.Value = dados.NumCGA

        txtValidade.Value = dados.ArquivoIdentificacao
        txtNIF.Value = dados.NIF
        txtNIFEE.Value = dados.NIFEE
        txtNIFMae.Value = dados.NIFMae
        txtNIFPai.Value = dados.NIFPai

        txtNumProcesso.Value = dados.NumProcesso
        txtNumSS.Value = dados.NumSS

        txtEstudantEE.Value = dados.EstudanEE
        txtEstudantMae.Value = dados.EstudanMae
        txtEstudantPai.Value = dados.EstudanPai

        txtEscola.Value = dados.Escola

        ' Residence and postal code are filled for Mae, Pai and EE, but an employer box is filled
        ' only for Mae and Pai.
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
        txtGrauParentesco.Value = dados.GrauParentescoEE
        txtResidenciaEE.Value = dados.ResidenciaEE
        txtCodigoPostalEE.Value = dados.CodPostalEE
        txtIDRelatorio.Value = dados.IDRelatorio
        ' Set after every box has its value, so this is the last step. Field expressions in the
        ' report definition resolve against the properties of dados. Those expressions are
        ' strings, so renaming a Construtor property breaks them without a compile error.
        Me.DataSource = dados
    End Sub

End Class
End Namespace
