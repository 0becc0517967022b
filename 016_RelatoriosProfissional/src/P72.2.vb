' Fills a Telerik report's text boxes and one picture box from the properties of a single
' Construtor object passed to the constructor. The fields declared here are controls of the
' partial class P72, held WithEvents so handlers can attach to them. Construction runs in a fixed
' order: InitializeComponent, then SetDadosComuns(Me), then one assignment per control. Most
' assignments copy a property straight into a control's Value. Two boxes instead get text built
' with FormatWith from several properties.
Imports MilaLia.Core.Extensions

Partial Public Class P72
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These controls are declared WithEvents so handlers can use Handles on them. The constructor
    ''' gives no value to the numbered TextBox fields, pbLogoRodape, txtEscolaLicenciada or
    ''' txtEmpresa; their content is set outside these assignments.
    ''' </summary>
    Private WithEvents txtNaturalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadePai As Telerik.Reporting.TextBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents TextBox54 As Telerik.Reporting.TextBox
    Private WithEvents txtContactoPai As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents txtPaiProfissao As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoEmpregoPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox61 As Telerik.Reporting.TextBox
    Private WithEvents TextBox62 As Telerik.Reporting.TextBox
    Private WithEvents TextBox63 As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoEmpregoMae As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaMae As Telerik.Reporting.TextBox
    Private WithEvents txtContactoMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents txtParentescoEENomeEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidaeEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox84 As Telerik.Reporting.TextBox
    Private WithEvents TextBox85 As Telerik.Reporting.TextBox
    Private WithEvents txtContactoEE As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox88 As Telerik.Reporting.TextBox
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoEE As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoEMpregoEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    Private WithEvents TextBox93 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEE As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEE As Telerik.Reporting.TextBox
    Private WithEvents txtCodPostalEE As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The order matters. InitializeComponent must run first because these WithEvents fields are
    ''' Nothing until it creates the controls, and any assignment before it would throw. Each
    ''' assignment below reads dados, so passing Nothing fails with a NullReferenceException at the
    ''' first property read, after SetDadosComuns has already run.
    ''' </summary>
    Sub New(dados As Construtor)
        InitializeComponent()

        ' SetDadosComuns runs before the per-control assignments. If it writes to any box that is
        ' assigned below, the later assignment replaces that value.
        SetDadosComuns(Me)

        Me.NacionalidaeAluno.Value = dados.Nacionalidade
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        ' Placeholders 0, 2 and 4 take the three AnoTurmaNumOrdem values, and 1 and 3 take
        ' vbNewLine. For example, with values A, B and C, the argument order puts A, a line break,
        ' B, a line break and C into the one box.
        Me.txtAnoTurmaNumOrdem123.Value = "{0}{1}{2}{3}{4}".FormatWith(dados.AnoTurmaNumOrdem_1, vbNewLine, dados.AnoTurmaNumOrdem_2, vbNewLine, dados.AnoTurmaNumOrdem_3)
        Me.txtNomeAluno.Value = dados.NomeAluno
        Me.txtDataNascimento.Value = dados.DataNascimento
        Me.txtEmailAluno.Value = dados.EmailAluno
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNumProcesso.Value = dados.NumProcesso
        Me.txtSexo.Value = dados.Sexo
        Me.txtTelefoneAluno.Value = dados.TelefoneAluno
        Me.txtTelemovelAluno.Value = dados.TelemovelAluno
        Me.txtCodPostalAluno.Value = dados.CodigoPostal
        Me.txtLinguaEstrangeiraI.Value = dados.LinguaEstrangeira_1
        Me.txtLinguaEstrangeiraII.Value = dados.LinguaEstrangeira_2
        Me.txtMoradaAluno.Value = dados.MoradaAluno
        Me.txtNaturalidadeAluno.Value = dados.Naturalidade
        Me.txtNecessidadesEspeciais.Value = dados.NecessidadesEducativasEspeciais
        Me.txtNIB.Value = dados.NIB
        Me.txtNifAluno.Value = dados.NumFiscal_Aluno
        Me.txtNumAgregadoF.Value = dados.NumElementosAgregadoFamiliar
        Me.txtNumBenefeciario.Value = dados.NumBeneficiario
        Me.txtSegSocialOuADSE.Value = dados.SegSocialOuADSE
        Me.txtSSaude.Value = dados.SistemaSaude
        Me.txtSubsidio.Value = dados.EscalaoSubsidio
        Me.txtTemNet.Value = dados.TemInternet
        Me.txtTemPC.Value = dados.TemComputador
        Me.txtTipoIdent.Value = dados.TipoIdentificacao
        Me.txtNumIdent.Value = dados.NumIdentificacao

        ' The Pai and Mae groups map one property to one box each, with no formatting. A
        ' maintainer adding a field must declare the control and assign it here in the same way.
        Me.txtNomePai.Value = dados.NomePai
        Me.txtContactoPai.Value = dados.ContactoPai
        Me.txtNacionalidadePai.Value = dados.NacionalidadePai
        Me.txtNaturalidadePai.Value = dados.NaturalidadePai
        Me.txtPaiProfissao.Value = dados.ProfissaoPai
        Me.txtSituacaoEmpregoPai.Value = dados.SituacaoEmpregoPai
        Me.txtFormacaoAcademicaPai.Value = dados.FormacaoAcademicaPai

        Me.txtNomeMae.Value = dados.NomeMae
        Me.txtContactoMae.Value = dados.ContactoMae
        Me.txtNacionalidadeMae.Value = dados.NacionalidadeMae
        Me.txtNaturalidadeMae.Value = dados.NaturalidadeMae
        Me.txtProfissaoMae.Value = dados.ProfissaoMae
        Me.txtSituacaoEmpregoMae.Value = dados.SituacaoEmpregoMae
        Me.txtFormacaoAcademicaMae.Value = dados.FormacaoAcademicaMae

        ' Two properties share one box, joined by " - ". For example, ParentescoEE "X" and NomeEE
        ' "Y" give "X - Y".
        Me.txtParentescoEENomeEE.Value = "{0} - {1}".FormatWith(dados.ParentescoEE, dados.NomeEE)
        Me.txtNacionalidaeEE.Value = dados.NacionalidadeEE
        Me.txtNaturalidadeEE.Value = dados.NaturalidadeEE
        Me.txtContactoEE.Value = dados.ContactoEE
        Me.txtMoradaEE.Value = dados.MoradaEE
        Me.txtCodPostalEE.Value = dados.CodigoPostalEE
        Me.txtProfissaoEE.Value = dados.ProfissaoEE
        Me.txtFormacaoAcademicaEE.Value = dados.FormacaoAcademicaEE
        Me.txtSituacaoEMpregoEE.Value = dados.SituacaoEmpregoEE
        Me.txtEmailEE.Value = dados.EmailEE

        ' These two values are assigned as they come from dados. Any date formatting is left to
        ' the property values or to the boxes' own settings.
        Me.txtValidadeBI.Value = dados.Validade_BI
        Me.txtValidadeVacina.Value = dados.Validade_Vacina

        ' The picture box receives dados.Foto directly. Whatever that property holds is what the
        ' report renders in PictureBox1.
        Me.PictureBox1.Value = dados.Foto

    End Sub

End Class
