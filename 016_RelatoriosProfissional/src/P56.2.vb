' Builds a Telerik report that shows one person's registration record. It holds the student's
' identification, contact and health-system details, and the details of the father, mother and
' guardian. The constructor takes a Construtor object and lets InitializeComponent create the
' layout. It then hands the report to Utils.SetDadosComuns and copies each value from the object
' into its matching box. The only logic beyond copying is a colon added to the document-type label
' and hiding the notes box when there are no observations.
Partial Public Class P56
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so their events can be handled through Handles clauses. Of these fields,
    ''' the constructor writes only txtNumProcesso and txtNomeMod.
    ''' </summary>
    Private WithEvents txtNumProcesso As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents TextBox136 As Telerik.Reporting.TextBox
    Private WithEvents TextBox138 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox135 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Order matters here. InitializeComponent runs first so the controls exist before any Value is
    ''' assigned, because an unassigned field is Nothing and setting its Value would throw.
    ''' Utils.SetDadosComuns receives the report after the layout is built and before the record
    ''' values are written. The dados argument is not checked, so passing Nothing fails on the first
    ''' property read.
    ''' </summary>
    Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' Values are copied as they come, with no conversion or formatting, so each box is given
        ' exactly what the Construtor property holds.
        Me.txtNumProcesso.Value = dados.Numero
        Me.txtArquivo.Value = dados.BIArquivoIdentificacao

        Me.txtCedula.Value = dados.NumCedula
        Me.txtCodigoPostalAluno.Value = dados.CodigoPostalAluno
        Me.txtConcelhoAluno.Value = dados.ConcelhoAluno
        Me.txtDataNascimento.Value = dados.DataNascimento
        Me.txtDistritoAluno.Value = dados.DistritoAluno
        Me.txtEmailAluno.Value = dados.EmailAluno

        Me.txtEmissao.Value = dados.BIEmissao

        Me.txtFreguesiaAluno.Value = dados.FreguesiaAluno
        Me.txtNacionalidade.Value = dados.NacionalidadeAluno
        Me.txtNaturalidade.Value = dados.NaturalidadeAluno
        Me.txtNIF.Value = dados.NIF_Aluno
        Me.txtNomeAluno.Value = dados.NomeAluno
        Me.txtNumDocId.Value = dados.NumBI
        Me.txtTelefoneAluno.Value = dados.TelefoneAluno
        Me.txtTelemovelAluno.Value = dados.TelemovelAluno
        Me.txtTemInternet.Value = dados.TemNet
        Me.txtTemPC.Value = dados.TemPC

        Me.txtNumPassaporte.Value = dados.NumPassaporte

        Me.txtSexo.Value = dados.Sexo

        Me.txtResidenciaAluno.Value = dados.ResidenciaAluno

        Me.txtAreaProfEE.Value = dados.AreaProfEE

        Me.txtAreaProfMae.Value = dados.AreaProfMae
        Me.txtAreaProfPai.Value = dados.AreaProfPai

        Me.txtEmailPai.Value = dados.EmailPai
        Me.txtNacionalidadePai.Value = dados.NacionalidadePai
        Me.txtNaturalidadePai.Value = dados.NaturalidadePai
        Me.txtNIFPai.Value = dados.NIF_Pai
        Me.txtNomePai.Value = dados.NomePai
        Me.txtTelefonePai.Value = dados.TelefonePai
        Me.txtNomeMae.Value = dados.NomeMae
        Me.txtEmailMae.Value = dados.EmailMae
        Me.txtTelefoneMae.Value = dados.TelefoneMae
        Me.txtNIFMae.Value = dados.NIF_Mae
        Me.txtNaturalidadeMae.Value = dados.Naturalidade
        Me.txtNacionalidadeMae.Value = dados.NacionalidadeMae
        Me.txtGrauParentescoEE.Value = dados.GrauParentescoEE
        Me.txtSistemaSaude.Value = dados.SistemaSaude
        Me.txtNumBeneficiario.Value = dados.NumBeneficiario

        Me.txtSegurancaSocialOuADSE.Value = dados.SegSocialOuADSE
        Me.txtNumSegSocialOuADSE.Value = dados.NumSegSocialOuADSE
        ' A colon is appended to turn the document type into a label, so a value of X shows as X:.
        ' If TipoDocIdent is Nothing, VB concatenation treats it as empty and the box shows only a
        ' colon.
        Me.txtTipoDocIdent.Value = dados.TipoDocIdent & ":"

        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtObservacoes.Value = dados.Observacoes

        Me.txtNomeEE.Value = dados.NomeEE

        Me.txtTelefoneEE.Value = dados.TelefoneEE
        Me.txtEmailEE.Value = dados.EmailEE
        Me.txtNIFEE.Value = dados.NIF_EE
        Me.txtNacionalidadeEE.Value = dados.NacionalidadeEE
        Me.txtNaturalidadeEE.Value = dados.NaturalidadeEE

        Me.txtAreaProfEE.Value = dados.AreaProfEE

        ' Boxes numbered 1 to 19 follow the same property order for the father, mother and
        ' guardian. Reordering or adding an entry in one block needs the same change in the other
        ' two blocks to keep them aligned.
        Me.txt_pai1.Value = dados.SemHabPai
        Me.txt_pai2.Value = dados.PrimeiroCicloPai
        Me.txt_pai3.Value = dados.SegundoCicloPai
        Me.txt_pai4.Value = dados.TerceiroCicloPai
        Me.txt_pai5.Value = dados.SecPai
        Me.txt_pai6.Value = dados.PosGradPai
        Me.txt_pai7.Value = dados.BacharPai
        Me.txt_pai8.Value = dados.LicenPai
        Me.txt_pai9.Value = dados.MestPai
        Me.txt_pai10.Value = dados.DoutuPai
        Me.txt_pai11.Value = dados.OutraHabPai
        Me.txt_pai12.Value = dados.TrabContaOutremPai
        Me.txt_pai13.Value = dados.TrabContaOutremISOPai
        Me.txt_pai14.Value = dados.TrabContaOutremEmpregadorPai
        Me.txt_pai15.Value = dados.DesempregadoPai
        Me.txt_pai16.Value = dados.EstudantePai
        Me.txt_pai17.Value = dados.DomesticoPai
        Me.txt_pai18.Value = dados.ReformadoPai
        Me.txt_pai19.Value = dados.OutraProfPai

        Me.txt_mae1.Value = dados.SemHabMae
        Me.txt_mae2.Value = dados.PrimeiroCicloMae
        Me.txt_mae3.Value = dados.SegundoCicloMae
        Me.txt_mae4.Value = dados.TerceiroCicloMae
        Me.txt_mae5.Value = dados.SecMae
        Me.txt_mae6.Value = dados.PosGradMae
        Me.txt_mae7.Value = dados.BacharMae
        Me.txt_mae8.Value = dados.LicenMae
        Me.txt_mae9.Value = dados.MestMae
        Me.txt_mae10.Value = dados.DoutuMae
        Me.txt_mae11.Value = dados.OutraHabMae
        Me.txt_mae12.Value = dados.TrabContaOutremMae
        Me.txt_mae13.Value = dados.TrabContaOutremISOMae
        Me.txt_mae14.Value = dados.TrabContaOutremEmpregadorMae
        Me.txt_mae15.Value = dados.DesempregadoMae
        Me.txt_mae16.Value = dados.EstudanteMae
        Me.txt_mae17.Value = dados.DomesticoMae
        Me.txt_mae18.Value = dados.ReformadoMae
        Me.txt_mae19.Value = dados.OutraProfMae

        Me.txt_ee1.Value = dados.SemHabEE
        Me.txt_ee2.Value = dados.PrimeiroCicloEE
        Me.txt_ee3.Value = dados.SegundoCicloEE
        Me.txt_ee4.Value = dados.TerceiroCicloEE
        Me.txt_ee5.Value = dados.SecEE
        Me.txt_ee6.Value = dados.PosGradEE
        Me.txt_ee7.Value = dados.BacharEE
        Me.txt_ee8.Value = dados.LicenEE
        Me.txt_ee9.Value = dados.MestEE
        Me.txt_ee10.Value = dados.DoutuEE
        Me.txt_ee11.Value = dados.OutraHabEE
        Me.txt_ee12.Value = dados.TrabContaOutremEE
        Me.txt_ee13.Value = dados.TrabContaOutremISOEE
        Me.txt_ee14.Value = dados.TrabContaOutremEmpregadorEE
        Me.txt_ee15.Value = dados.DesempregadoEE
        Me.txt_ee16.Value = dados.EstudanteEE
        Me.txt_ee17.Value = dados.DomesticoEE
        Me.txt_ee18.Value = dados.ReformadoEE
        Me.txt_ee19.Value = dados.OutraProfEE

        ' VB string equality counts Nothing as equal to an empty string, so the notes box is
        ' hidden when Observacoes is either. It is never set visible here, so otherwise it keeps
        ' whatever visibility the layout gave it.
        If dados.Observacoes = "" Then
            Me.txtNotas.Visible = False
        End If

    End Sub

End Class
