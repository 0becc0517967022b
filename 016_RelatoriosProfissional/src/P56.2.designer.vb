Partial Class P56
    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtSexo = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtDataNascimento = New Telerik.Reporting.TextBox()
        Me.txtNumDocId = New Telerik.Reporting.TextBox()
        Me.txtTipoDocIdent = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtNIF = New Telerik.Reporting.TextBox()
        Me.txtArquivo = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtEmissao = New Telerik.Reporting.TextBox()
        Me.txtNacionalidade = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtCedula = New Telerik.Reporting.TextBox()
        Me.txtNumPassaporte = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.txtNaturalidade = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txtResidenciaAluno = New Telerik.Reporting.TextBox()
        Me.txtCodigoPostalAluno = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtDistritoAluno = New Telerik.Reporting.TextBox()
        Me.txtConcelhoAluno = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.txtFreguesiaAluno = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.txtTemPC = New Telerik.Reporting.TextBox()
        Me.txtEmailAluno = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtTelemovelAluno = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txtTelefoneAluno = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.txtTemInternet = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.txtNomePai = New Telerik.Reporting.TextBox()
        Me.txtTelefonePai = New Telerik.Reporting.TextBox()
        Me.txtEmailPai = New Telerik.Reporting.TextBox()
        Me.txtNIFPai = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadePai = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadePai = New Telerik.Reporting.TextBox()
        Me.txtAreaProfPai = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.txtNomeMae = New Telerik.Reporting.TextBox()
        Me.txtTelefoneMae = New Telerik.Reporting.TextBox()
        Me.txtEmailMae = New Telerik.Reporting.TextBox()
        Me.txtNIFMae = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadeMae = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadeMae = New Telerik.Reporting.TextBox()
        Me.txtAreaProfMae = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtGrauParentescoEE = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.txtNomeEE = New Telerik.Reporting.TextBox()
        Me.txtTelefoneEE = New Telerik.Reporting.TextBox()
        Me.txtEmailEE = New Telerik.Reporting.TextBox()
        Me.txtNIFEE = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadeEE = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadeEE = New Telerik.Reporting.TextBox()
        Me.txtAreaProfEE = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.txtSistemaSaude = New Telerik.Reporting.TextBox()
        Me.txtNumBeneficiario = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.txtSegurancaSocialOuADSE = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.txtNumSegSocialOuADSE = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.Shape9 = New Telerik.Reporting.Shape()
        Me.Shape10 = New Telerik.Reporting.Shape()
        Me.Shape11 = New Telerik.Reporting.Shape()
        Me.Shape12 = New Telerik.Reporting.Shape()
        Me.Shape13 = New Telerik.Reporting.Shape()
        Me.Shape14 = New Telerik.Reporting.Shape()
        Me.Shape15 = New Telerik.Reporting.Shape()
        Me.Shape16 = New Telerik.Reporting.Shape()
        Me.Shape17 = New Telerik.Reporting.Shape()
        Me.Shape18 = New Telerik.Reporting.Shape()
        Me.Shape20 = New Telerik.Reporting.Shape()
        Me.Shape21 = New Telerik.Reporting.Shape()
        Me.Shape22 = New Telerik.Reporting.Shape()
        Me.Shape19 = New Telerik.Reporting.Shape()
        Me.Shape23 = New Telerik.Reporting.Shape()
        Me.Shape24 = New Telerik.Reporting.Shape()
        Me.Shape25 = New Telerik.Reporting.Shape()
        Me.Shape26 = New Telerik.Reporting.Shape()
        Me.Shape27 = New Telerik.Reporting.Shape()
        Me.Shape28 = New Telerik.Reporting.Shape()
        Me.Shape29 = New Telerik.Reporting.Shape()
        Me.Shape30 = New Telerik.Reporting.Shape()
        Me.Shape31 = New Telerik.Reporting.Shape()
        Me.Shape32 = New Telerik.Reporting.Shape()
        Me.Shape33 = New Telerik.Reporting.Shape()
        Me.Shape34 = New Telerik.Reporting.Shape()
        Me.Shape35 = New Telerik.Reporting.Shape()
        Me.Shape36 = New Telerik.Reporting.Shape()
        Me.Shape37 = New Telerik.Reporting.Shape()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.shp_Bach = New Telerik.Reporting.Shape()
        Me.shp_licenc = New Telerik.Reporting.Shape()
        Me.shp_mestr = New Telerik.Reporting.Shape()
        Me.shp_outra = New Telerik.Reporting.Shape()
        Me.shp_dout = New Telerik.Reporting.Shape()
        Me.shp_3ciclo = New Telerik.Reporting.Shape()
        Me.shp_secund = New Telerik.Reporting.Shape()
        Me.shp_PosGrad = New Telerik.Reporting.Shape()
        Me.shp_2ciclo = New Telerik.Reporting.Shape()
        Me.shp_sem1ciclo = New Telerik.Reporting.Shape()
        Me.shp_semHab = New Telerik.Reporting.Shape()
        Me.shp_mae_semHab = New Telerik.Reporting.Shape()
        Me.shp_mae_sem1ciclo = New Telerik.Reporting.Shape()
        Me.shp_mae_2ciclo = New Telerik.Reporting.Shape()
        Me.shp_mae_PosGrad = New Telerik.Reporting.Shape()
        Me.shp_mae_secund = New Telerik.Reporting.Shape()
        Me.shp_mae_3ciclo = New Telerik.Reporting.Shape()
        Me.shp_mae_dout = New Telerik.Reporting.Shape()
        Me.shp_mae_outra = New Telerik.Reporting.Shape()
        Me.shp_mae_mestr = New Telerik.Reporting.Shape()
        Me.shp_mae_licenc = New Telerik.Reporting.Shape()
        Me.shp_mae_Bach = New Telerik.Reporting.Shape()
        Me.shp_ee_Bach = New Telerik.Reporting.Shape()
        Me.shp_ee_licenc = New Telerik.Reporting.Shape()
        Me.shp_ee_mestr = New Telerik.Reporting.Shape()
        Me.shp_ee_outra = New Telerik.Reporting.Shape()
        Me.shp_ee_dout = New Telerik.Reporting.Shape()
        Me.shp_ee_3ciclo = New Telerik.Reporting.Shape()
        Me.shp_ee_secund = New Telerik.Reporting.Shape()
        Me.shp_ee_PosGrad = New Telerik.Reporting.Shape()
        Me.shp_ee_2ciclo = New Telerik.Reporting.Shape()
        Me.shp_ee_sem1ciclo = New Telerik.Reporting.Shape()
        Me.shp_ee_semHab = New Telerik.Reporting.Shape()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TrbCntOutr_mae = New Telerik.Reporting.Shape()
        Me.TrbCntOutr_pai = New Telerik.Reporting.Shape()
        Me.Shape41 = New Telerik.Reporting.Shape()
        Me.Shape42 = New Telerik.Reporting.Shape()
        Me.Shape43 = New Telerik.Reporting.Shape()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TrbCntOutr_ee = New Telerik.Reporting.Shape()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TrCntPropIso_pai = New Telerik.Reporting.Shape()
        Me.Shape39 = New Telerik.Reporting.Shape()
        Me.Shape40 = New Telerik.Reporting.Shape()
        Me.Shape44 = New Telerik.Reporting.Shape()
        Me.TrCntPropIso_ee = New Telerik.Reporting.Shape()
        Me.TrCntPropIso_mae = New Telerik.Reporting.Shape()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TrCntPrpEmprgadr_ee = New Telerik.Reporting.Shape()
        Me.Shape46 = New Telerik.Reporting.Shape()
        Me.Shape47 = New Telerik.Reporting.Shape()
        Me.Shape48 = New Telerik.Reporting.Shape()
        Me.TrCntPrpEmprgadr_pai = New Telerik.Reporting.Shape()
        Me.TrCntPrpEmprgadr_mae = New Telerik.Reporting.Shape()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.Dmstco_pai = New Telerik.Reporting.Shape()
        Me.Shape49 = New Telerik.Reporting.Shape()
        Me.Shape50 = New Telerik.Reporting.Shape()
        Me.Shape51 = New Telerik.Reporting.Shape()
        Me.Dmstco_ee = New Telerik.Reporting.Shape()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.Studant_mae = New Telerik.Reporting.Shape()
        Me.Studant_ee = New Telerik.Reporting.Shape()
        Me.Shape55 = New Telerik.Reporting.Shape()
        Me.Shape56 = New Telerik.Reporting.Shape()
        Me.Shape57 = New Telerik.Reporting.Shape()
        Me.Studant_pai = New Telerik.Reporting.Shape()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.Dsmprgado_ee = New Telerik.Reporting.Shape()
        Me.Shape60 = New Telerik.Reporting.Shape()
        Me.Shape61 = New Telerik.Reporting.Shape()
        Me.Shape62 = New Telerik.Reporting.Shape()
        Me.Dsmprgado_pai = New Telerik.Reporting.Shape()
        Me.Dsmprgado_mae = New Telerik.Reporting.Shape()
        Me.Dmstco_mae = New Telerik.Reporting.Shape()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.Outra_mae = New Telerik.Reporting.Shape()
        Me.Rfrmd_pai = New Telerik.Reporting.Shape()
        Me.Shape67 = New Telerik.Reporting.Shape()
        Me.Shape68 = New Telerik.Reporting.Shape()
        Me.Rfrmd_ee = New Telerik.Reporting.Shape()
        Me.Rfrmd_mae = New Telerik.Reporting.Shape()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.Outra_ee = New Telerik.Reporting.Shape()
        Me.Shape72 = New Telerik.Reporting.Shape()
        Me.Shape73 = New Telerik.Reporting.Shape()
        Me.Outra_pai = New Telerik.Reporting.Shape()
        Me.Shape75 = New Telerik.Reporting.Shape()
        Me.Shape76 = New Telerik.Reporting.Shape()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.Shape38 = New Telerik.Reporting.Shape()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.txt_pai1 = New Telerik.Reporting.TextBox()
        Me.txt_pai2 = New Telerik.Reporting.TextBox()
        Me.txt_pai3 = New Telerik.Reporting.TextBox()
        Me.txt_pai4 = New Telerik.Reporting.TextBox()
        Me.txt_pai5 = New Telerik.Reporting.TextBox()
        Me.txt_pai6 = New Telerik.Reporting.TextBox()
        Me.txt_pai7 = New Telerik.Reporting.TextBox()
        Me.txt_pai8 = New Telerik.Reporting.TextBox()
        Me.txt_pai9 = New Telerik.Reporting.TextBox()
        Me.txt_pai10 = New Telerik.Reporting.TextBox()
        Me.txt_pai11 = New Telerik.Reporting.TextBox()
        Me.txt_pai12 = New Telerik.Reporting.TextBox()
        Me.txt_pai13 = New Telerik.Reporting.TextBox()
        Me.txt_pai14 = New Telerik.Reporting.TextBox()
        Me.txt_pai15 = New Telerik.Reporting.TextBox()
        Me.txt_pai16 = New Telerik.Reporting.TextBox()
        Me.txt_pai17 = New Telerik.Reporting.TextBox()
        Me.txt_pai18 = New Telerik.Reporting.TextBox()
        Me.txt_pai19 = New Telerik.Reporting.TextBox()
        Me.txt_mae1 = New Telerik.Reporting.TextBox()
        Me.txt_mae2 = New Telerik.Reporting.TextBox()
        Me.txt_mae3 = New Telerik.Reporting.TextBox()
        Me.txt_mae4 = New Telerik.Reporting.TextBox()
        Me.txt_mae5 = New Telerik.Reporting.TextBox()
        Me.txt_mae6 = New Telerik.Reporting.TextBox()
        Me.txt_mae7 = New Telerik.Reporting.TextBox()
        Me.txt_mae8 = New Telerik.Reporting.TextBox()
        Me.txt_mae9 = New Telerik.Reporting.TextBox()
        Me.txt_mae10 = New Telerik.Reporting.TextBox()
        Me.txt_mae11 = New Telerik.Reporting.TextBox()
        Me.txt_mae12 = New Telerik.Reporting.TextBox()
        Me.txt_mae13 = New Telerik.Reporting.TextBox()
        Me.txt_mae14 = New Telerik.Reporting.TextBox()
        Me.txt_mae15 = New Telerik.Reporting.TextBox()
        Me.txt_mae16 = New Telerik.Reporting.TextBox()
        Me.txt_mae17 = New Telerik.Reporting.TextBox()
        Me.txt_mae18 = New Telerik.Reporting.TextBox()
        Me.txt_mae19 = New Telerik.Reporting.TextBox()
        Me.txt_ee1 = New Telerik.Reporting.TextBox()
        Me.txt_ee2 = New Telerik.Reporting.TextBox()
        Me.txt_ee3 = New Telerik.Reporting.TextBox()
        Me.txt_ee4 = New Telerik.Reporting.TextBox()
        Me.txt_ee5 = New Telerik.Reporting.TextBox()
        Me.txt_ee6 = New Telerik.Reporting.TextBox()
        Me.txt_ee7 = New Telerik.Reporting.TextBox()
        Me.txt_ee8 = New Telerik.Reporting.TextBox()
        Me.txt_ee9 = New Telerik.Reporting.TextBox()
        Me.txt_ee10 = New Telerik.Reporting.TextBox()
        Me.txt_ee11 = New Telerik.Reporting.TextBox()
        Me.txt_ee12 = New Telerik.Reporting.TextBox()
        Me.txt_ee13 = New Telerik.Reporting.TextBox()
        Me.txt_ee14 = New Telerik.Reporting.TextBox()
        Me.txt_ee15 = New Telerik.Reporting.TextBox()
        Me.txt_ee16 = New Telerik.Reporting.TextBox()
        Me.txt_ee17 = New Telerik.Reporting.TextBox()
        Me.txt_ee18 = New Telerik.Reporting.TextBox()
        Me.txt_ee19 = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.txtObservacoes = New Telerik.Reporting.TextBox()
        Me.txtNotas = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtNumProcesso = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(20.11811065673828R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.TextBox6, Me.TextBox11, Me.TextBox12, Me.TextBox15, Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6, Me.TextBox97, Me.txtSistemaSaude, Me.txtNumBeneficiario, Me.TextBox100, Me.TextBox101, Me.txtSegurancaSocialOuADSE, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.Shape3, Me.TextBox106, Me.Shape4, Me.TextBox107, Me.TextBox108, Me.txtNumSegSocialOuADSE, Me.TextBox63, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox98, Me.TextBox99, Me.TextBox102, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.Shape5, Me.Shape6, Me.Shape7, Me.Shape8, Me.Shape9, Me.Shape10, Me.Shape11, Me.Shape12, Me.Shape13, Me.Shape14, Me.Shape15, Me.Shape16, Me.Shape17, Me.Shape18, Me.Shape20, Me.Shape21, Me.Shape22, Me.Shape19, Me.Shape23, Me.Shape24, Me.Shape25, Me.Shape26, Me.Shape27, Me.Shape28, Me.Shape29, Me.Shape30, Me.Shape31, Me.Shape32, Me.Shape33, Me.Shape34, Me.Shape35, Me.Shape36, Me.Shape37, Me.TextBox122, Me.shp_Bach, Me.shp_licenc, Me.shp_mestr, Me.shp_outra, Me.shp_dout, Me.shp_3ciclo, Me.shp_secund, Me.shp_PosGrad, Me.shp_2ciclo, Me.shp_sem1ciclo, Me.shp_semHab, Me.shp_mae_semHab, Me.shp_mae_sem1ciclo, Me.shp_mae_2ciclo, Me.shp_mae_PosGrad, Me.shp_mae_secund, Me.shp_mae_3ciclo, Me.shp_mae_dout, Me.shp_mae_outra, Me.shp_mae_mestr, Me.shp_mae_licenc, Me.shp_mae_Bach, Me.shp_ee_Bach, Me.shp_ee_licenc, Me.shp_ee_mestr, Me.shp_ee_outra, Me.shp_ee_dout, Me.shp_ee_3ciclo, Me.shp_ee_secund, Me.shp_ee_PosGrad, Me.shp_ee_2ciclo, Me.shp_ee_sem1ciclo, Me.shp_ee_semHab, Me.TextBox116, Me.TrbCntOutr_mae, Me.TrbCntOutr_pai, Me.Shape41, Me.Shape42, Me.Shape43, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TrbCntOutr_ee, Me.TextBox117, Me.TextBox118, Me.TrCntPropIso_pai, Me.Shape39, Me.Shape40, Me.Shape44, Me.TrCntPropIso_ee, Me.TrCntPropIso_mae, Me.TextBox119, Me.TrCntPrpEmprgadr_ee, Me.Shape46, Me.Shape47, Me.Shape48, Me.TrCntPrpEmprgadr_pai, Me.TrCntPrpEmprgadr_mae, Me.TextBox123, Me.Dmstco_pai, Me.Shape49, Me.Shape50, Me.Shape51, Me.Dmstco_ee, Me.TextBox120, Me.Studant_mae, Me.Studant_ee, Me.Shape55, Me.Shape56, Me.Shape57, Me.Studant_pai, Me.TextBox121, Me.Dsmprgado_ee, Me.Shape60, Me.Shape61, Me.Shape62, Me.Dsmprgado_pai, Me.Dsmprgado_mae, Me.Dmstco_mae, Me.TextBox124, Me.Outra_mae, Me.Rfrmd_pai, Me.Shape67, Me.Shape68, Me.Rfrmd_ee, Me.Rfrmd_mae, Me.TextBox125, Me.Outra_ee, Me.Shape72, Me.Shape73, Me.Outra_pai, Me.Shape75, Me.Shape76, Me.TextBox126, Me.Panel7, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox137, Me.txt_pai1, Me.txt_pai2, Me.txt_pai3, Me.txt_pai4, Me.txt_pai5, Me.txt_pai6, Me.txt_pai7, Me.txt_pai8, Me.txt_pai9, Me.txt_pai10, Me.txt_pai11, Me.txt_pai12, Me.txt_pai13, Me.txt_pai14, Me.txt_pai15, Me.txt_pai16, Me.txt_pai17, Me.txt_pai18, Me.txt_pai19, Me.txt_mae1, Me.txt_mae2, Me.txt_mae3, Me.txt_mae4, Me.txt_mae5, Me.txt_mae6, Me.txt_mae7, Me.txt_mae8, Me.txt_mae9, Me.txt_mae10, Me.txt_mae11, Me.txt_mae12, Me.txt_mae13, Me.txt_mae14, Me.txt_mae15, Me.txt_mae16, Me.txt_mae17, Me.txt_mae18, Me.txt_mae19, Me.txt_ee1, Me.txt_ee2, Me.txt_ee3, Me.txt_ee4, Me.txt_ee5, Me.txt_ee6, Me.txt_ee7, Me.txt_ee8, Me.txt_ee9, Me.txt_ee10, Me.txt_ee11, Me.txt_ee12, Me.txt_ee13, Me.txt_ee14, Me.txt_ee15, Me.txt_ee16, Me.txt_ee17, Me.txt_ee18, Me.txt_ee19, Me.Panel8, Me.TextBox135, Me.TextBox136, Me.TextBox138})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtNomeAluno, Me.txtSexo, Me.TextBox4, Me.TextBox5, Me.txtDataNascimento, Me.txtNumDocId, Me.txtTipoDocIdent, Me.TextBox3, Me.txtNIF, Me.txtArquivo, Me.TextBox8, Me.TextBox9, Me.txtEmissao, Me.txtNacionalidade, Me.TextBox7, Me.TextBox10, Me.txtCedula, Me.txtNumPassaporte, Me.TextBox13, Me.TextBox14, Me.txtNaturalidade})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499899864196777R), Telerik.Reporting.Drawing.Unit.Cm(4.502809047698975R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999000430107117R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Nome:"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.999899685382843R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtSexo
        '
        Me.txtSexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8000999093055725R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtSexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998999953269958R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Sexo:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7999000549316406R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Data de nascimento:"
        '
        'txtDataNascimento
        '
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.400100231170654R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.099799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNumDocId
        '
        Me.txtNumDocId.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3998992443084717R), Telerik.Reporting.Drawing.Unit.Cm(1.0001003742218018R))
        Me.txtNumDocId.Name = "txtNumDocId"
        Me.txtNumDocId.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2729241847991943R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtNumDocId.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumDocId.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTipoDocIdent
        '
        Me.txtTipoDocIdent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.982029587263241E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R))
        Me.txtTipoDocIdent.Name = "txtTipoDocIdent"
        Me.txtTipoDocIdent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.39959979057312R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtTipoDocIdent.Style.Color = System.Drawing.Color.Navy
        Me.txtTipoDocIdent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTipoDocIdent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTipoDocIdent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9793829917907715R), Telerik.Reporting.Drawing.Unit.Cm(1.0001003742218018R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7202171683311462R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "NIF:"
        '
        'txtNIF
        '
        Me.txtNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.69980001449585R), Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R))
        Me.txtNIF.Name = "txtNIF"
        Me.txtNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtNIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtArquivo
        '
        Me.txtArquivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(1.5002002716064453R))
        Me.txtArquivo.Name = "txtArquivo"
        Me.txtArquivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3998003005981445R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtArquivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtArquivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1269752979278564R), Telerik.Reporting.Drawing.Unit.Cm(1.5002002716064453R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1729248762130737R), Telerik.Reporting.Drawing.Unit.Cm(0.4995996356010437R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Arquivo:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1269752979278564R), Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1729249954223633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Emissão:"
        '
        'txtEmissao
        '
        Me.txtEmissao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(2.000300645828247R))
        Me.txtEmissao.Name = "txtEmissao"
        Me.txtEmissao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.399700403213501R), Telerik.Reporting.Drawing.Unit.Cm(0.4995996356010437R))
        Me.txtEmissao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmissao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNacionalidade
        '
        Me.txtNacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.999899983406067R), Telerik.Reporting.Drawing.Unit.Cm(4.002909183502197R))
        Me.txtNacionalidade.Name = "txtNacionalidade"
        Me.txtNacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.499899864196777R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtNacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.000100612640381R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.672823429107666R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Passaporte n.º (no caso de não possuir Cédula):"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.500000238418579R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699900150299072R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Cédula n.º (no caso de não possuir BI):"
        '
        'txtCedula
        '
        Me.txtCedula.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.700099945068359R), Telerik.Reporting.Drawing.Unit.Cm(2.5001003742218018R))
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799699306488037R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtCedula.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCedula.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNumPassaporte
        '
        Me.txtNumPassaporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.673023700714111R), Telerik.Reporting.Drawing.Unit.Cm(3.0002007484436035R))
        Me.txtNumPassaporte.Name = "txtNumPassaporte"
        Me.txtNumPassaporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.826775550842285R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.txtNumPassaporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumPassaporte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010022401693277061R), Telerik.Reporting.Drawing.Unit.Cm(3.5002009868621826R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7997996807098389R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Naturalidade:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010022401693277061R), Telerik.Reporting.Drawing.Unit.Cm(4.002909183502197R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Nacionalidade:"
        '
        'txtNaturalidade
        '
        Me.txtNaturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7999000549316406R), Telerik.Reporting.Drawing.Unit.Cm(3.5003011226654053R))
        Me.txtNaturalidade.Name = "txtNaturalidade"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
