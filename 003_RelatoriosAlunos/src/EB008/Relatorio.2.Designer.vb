Namespace Relatorios.Alunos.EB008
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Implements Relatorios.Alunos.IRelatoriosEB008

        'Required by the Telerik Reporting Designer
        Private Sub InitializeComponent()

            'NOTE: The following procedure is required by the telerik Reporting Designer
            'It can be modified using the telerik Reporting Designer.  
            'Do not modify it using the code editor.
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
            Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Me.TextBox259 = New Telerik.Reporting.TextBox()
            Me.TextBox261 = New Telerik.Reporting.TextBox()
            Me.TextBox277 = New Telerik.Reporting.TextBox()
            Me.TextBox278 = New Telerik.Reporting.TextBox()
            Me.TextBox280 = New Telerik.Reporting.TextBox()
            Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
            Me.Panel4 = New Telerik.Reporting.Panel()
            Me.TextBox290 = New Telerik.Reporting.TextBox()
            Me.TextBox291 = New Telerik.Reporting.TextBox()
            Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
            Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
            Me.TextBox258 = New Telerik.Reporting.TextBox()
            Me.Table1 = New Telerik.Reporting.Table()
            Me.TextBox260 = New Telerik.Reporting.TextBox()
            Me.TextBox262 = New Telerik.Reporting.TextBox()
            Me.TextBox263 = New Telerik.Reporting.TextBox()
            Me.TextBox264 = New Telerik.Reporting.TextBox()
            Me.TextBox265 = New Telerik.Reporting.TextBox()
            Me.TextBox266 = New Telerik.Reporting.TextBox()
            Me.TextBox267 = New Telerik.Reporting.TextBox()
            Me.TextBox268 = New Telerik.Reporting.TextBox()
            Me.Table2 = New Telerik.Reporting.Table()
            Me.TextBox269 = New Telerik.Reporting.TextBox()
            Me.TextBox270 = New Telerik.Reporting.TextBox()
            Me.TextBox271 = New Telerik.Reporting.TextBox()
            Me.TextBox272 = New Telerik.Reporting.TextBox()
            Me.TextBox273 = New Telerik.Reporting.TextBox()
            Me.TextBox274 = New Telerik.Reporting.TextBox()
            Me.TextBox275 = New Telerik.Reporting.TextBox()
            Me.TextBox276 = New Telerik.Reporting.TextBox()
            Me.TextBox281 = New Telerik.Reporting.TextBox()
            Me.TextBox282 = New Telerik.Reporting.TextBox()
            Me.TextBox283 = New Telerik.Reporting.TextBox()
            Me.TextBox284 = New Telerik.Reporting.TextBox()
            Me.TextBox279 = New Telerik.Reporting.TextBox()
            Me.TextBox285 = New Telerik.Reporting.TextBox()
            Me.TextBox286 = New Telerik.Reporting.TextBox()
            Me.txtObs = New Telerik.Reporting.TextBox()
            Me.TextBox159 = New Telerik.Reporting.TextBox()
            Me.txtEntEmpPai = New Telerik.Reporting.TextBox()
            Me.TextBox162 = New Telerik.Reporting.TextBox()
            Me.txtEntEmpMAe = New Telerik.Reporting.TextBox()
            Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
            Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
            Me.TextBox254 = New Telerik.Reporting.TextBox()
            Me.Panel2 = New Telerik.Reporting.Panel()
            Me.TextBox255 = New Telerik.Reporting.TextBox()
            Me.TextBox256 = New Telerik.Reporting.TextBox()
            Me.TextBox257 = New Telerik.Reporting.TextBox()
            Me.Shape1 = New Telerik.Reporting.Shape()
            Me.Shape2 = New Telerik.Reporting.Shape()
            Me.Shape3 = New Telerik.Reporting.Shape()
            Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
            Me.txtNomeEscola = New Telerik.Reporting.TextBox()
            Me.detail = New Telerik.Reporting.DetailSection()
            Me.Panel1 = New Telerik.Reporting.Panel()
            Me.txt_escola = New Telerik.Reporting.TextBox()
            Me.txtEscola = New Telerik.Reporting.TextBox()
            Me.txtNumProcesso = New Telerik.Reporting.TextBox()
            Me.txt_numPROCESSO = New Telerik.Reporting.TextBox()
            Me.txt_atualizacaoDados = New Telerik.Reporting.TextBox()
            Me.Painel_dadosObjeto = New Telerik.Reporting.Panel()
            Me.txt_nome = New Telerik.Reporting.TextBox()
            Me.txt_sexo = New Telerik.Reporting.TextBox()
            Me.txt_CC = New Telerik.Reporting.TextBox()
            Me.txt_DataNascimento = New Telerik.Reporting.TextBox()
            Me.txt_NIF = New Telerik.Reporting.TextBox()
            Me.txt_ArquivoID = New Telerik.Reporting.TextBox()
            Me.txt_naturalidade = New Telerik.Reporting.TextBox()
            Me.txt_nacionalidade = New Telerik.Reporting.TextBox()
            Me.txtNome = New Telerik.Reporting.TextBox()
            Me.txtSexo = New Telerik.Reporting.TextBox()
            Me.txtDataNascimento = New Telerik.Reporting.TextBox()
            Me.txtCC = New Telerik.Reporting.TextBox()
            Me.txtNIF = New Telerik.Reporting.TextBox()
            Me.txtValidade = New Telerik.Reporting.TextBox()
            Me.txtNaturalidade = New Telerik.Reporting.TextBox()
            Me.txtNacionalidade = New Telerik.Reporting.TextBox()
            Me.txt_campovazio1 = New Telerik.Reporting.TextBox()
            Me.txt_campovazio2 = New Telerik.Reporting.TextBox()
            Me.txt_campovazio3 = New Telerik.Reporting.TextBox()
            Me.txt_campovazio6 = New Telerik.Reporting.TextBox()
            Me.txt_campovazio7 = New Telerik.Reporting.TextBox()
            Me.txt_NBeneficiario = New Telerik.Reporting.TextBox()
            Me.txt_NID = New Telerik.Reporting.TextBox()
            Me.Panel12 = New Telerik.Reporting.Panel()
            Me.TextBox23 = New Telerik.Reporting.TextBox()
            Me.TextBox25 = New Telerik.Reporting.TextBox()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.TextBox24 = New Telerik.Reporting.TextBox()
            Me.txtNumSS = New Telerik.Reporting.TextBox()
            Me.TextBox109 = New Telerik.Reporting.TextBox()
            Me.txtNumCGA = New Telerik.Reporting.TextBox()
            Me.txt_caixabranco1 = New Telerik.Reporting.TextBox()
            Me.txt_SistemaSaude = New Telerik.Reporting.TextBox()
            Me.TextBox61 = New Telerik.Reporting.TextBox()
            Me.TextBox2 = New Telerik.Reporting.TextBox()
            Me.txtSistemaSaude = New Telerik.Reporting.TextBox()
            Me.txtNumBeneficiario = New Telerik.Reporting.TextBox()
            Me.TextBox6 = New Telerik.Reporting.TextBox()
            Me.TextBox8 = New Telerik.Reporting.TextBox()
            Me.TextBox11 = New Telerik.Reporting.TextBox()
            Me.TextBox12 = New Telerik.Reporting.TextBox()
            Me.TextBox57 = New Telerik.Reporting.TextBox()
            Me.TextBox73 = New Telerik.Reporting.TextBox()
            Me.TextBox223 = New Telerik.Reporting.TextBox()
            Me.Panel13 = New Telerik.Reporting.Panel()
            Me.txtOutraHabPai = New Telerik.Reporting.TextBox()
            Me.TextBox185 = New Telerik.Reporting.TextBox()
            Me.txtOutrHabMae = New Telerik.Reporting.TextBox()
            Me.TextBox187 = New Telerik.Reporting.TextBox()
            Me.txtOutraHabEE = New Telerik.Reporting.TextBox()
            Me.TextBox189 = New Telerik.Reporting.TextBox()
            Me.Panel14 = New Telerik.Reporting.Panel()
            Me.txtDoutPai = New Telerik.Reporting.TextBox()
            Me.TextBox194 = New Telerik.Reporting.TextBox()
            Me.txtDoutMae = New Telerik.Reporting.TextBox()
            Me.TextBox192 = New Telerik.Reporting.TextBox()
            Me.txtDoutEE = New Telerik.Reporting.TextBox()
            Me.TextBox190 = New Telerik.Reporting.TextBox()
            Me.Panel16 = New Telerik.Reporting.Panel()
            Me.TextBox59 = New Telerik.Reporting.TextBox()
            Me.txtSemHabPai = New Telerik.Reporting.TextBox()
            Me.TextBox62 = New Telerik.Reporting.TextBox()
            Me.txtSemHabMae = New Telerik.Reporting.TextBox()
            Me.TextBox64 = New Telerik.Reporting.TextBox()
            Me.txtSemHabEE = New Telerik.Reporting.TextBox()
            Me.TextBox66 = New Telerik.Reporting.TextBox()
            Me.Panel17 = New Telerik.Reporting.Panel()
            Me.TextBox14 = New Telerik.Reporting.TextBox()
            Me.txtPrimeiroCicloPai = New Telerik.Reporting.TextBox()
            Me.TextBox68 = New Telerik.Reporting.TextBox()
            Me.txtPrimeiroCicloMae = New Telerik.Reporting.TextBox()
            Me.TextBox70 = New Telerik.Reporting.TextBox()
            Me.txtPrimeiroCicloEE = New Telerik.Reporting.TextBox()
            Me.TextBox74 = New Telerik.Reporting.TextBox()
            Me.Panel18 = New Telerik.Reporting.Panel()
            Me.TextBox21 = New Telerik.Reporting.TextBox()
            Me.txtSegundoCicloPai = New Telerik.Reporting.TextBox()
            Me.TextBox63 = New Telerik.Reporting.TextBox()
            Me.txtSegundoCicloMae = New Telerik.Reporting.TextBox()
            Me.TextBox67 = New Telerik.Reporting.TextBox()
            Me.txtSegundoCicloEE = New Telerik.Reporting.TextBox()
            Me.TextBox72 = New Telerik.Reporting.TextBox()
            Me.Panel19 = New Telerik.Reporting.Panel()
            Me.TextBox29 = New Telerik.Reporting.TextBox()
            Me.txtTerceiroCicloPai = New Telerik.Reporting.TextBox()
            Me.TextBox65 = New Telerik.Reporting.TextBox()
            Me.txtTerceiroCicloMae = New Telerik.Reporting.TextBox()
            Me.TextBox75 = New Telerik.Reporting.TextBox()
            Me.txtTerceiroCicloEE = New Telerik.Reporting.TextBox()
            Me.TextBox77 = New Telerik.Reporting.TextBox()
            Me.Panel21 = New Telerik.Reporting.Panel()
            Me.TextBox32 = New Telerik.Reporting.TextBox()
            Me.txtSecPai = New Telerik.Reporting.TextBox()
            Me.TextBox69 = New Telerik.Reporting.TextBox()
            Me.txtSecMae = New Telerik.Reporting.TextBox()
            Me.TextBox79 = New Telerik.Reporting.TextBox()
            Me.txtSecEE = New Telerik.Reporting.TextBox()
            Me.TextBox81 = New Telerik.Reporting.TextBox()
            Me.Panel22 = New Telerik.Reporting.Panel()
            Me.TextBox28 = New Telerik.Reporting.TextBox()
            Me.txtPosGradPai = New Telerik.Reporting.TextBox()
            Me.TextBox76 = New Telerik.Reporting.TextBox()
            Me.txtPosGradMae = New Telerik.Reporting.TextBox()
            Me.TextBox83 = New Telerik.Reporting.TextBox()
            Me.txtPosGradEE = New Telerik.Reporting.TextBox()
            Me.TextBox85 = New Telerik.Reporting.TextBox()
            Me.Panel23 = New Telerik.Reporting.Panel()
            Me.TextBox43 = New Telerik.Reporting.TextBox()
            Me.txtBacharPai = New Telerik.Reporting.TextBox()
            Me.TextBox82 = New Telerik.Reporting.TextBox()
            Me.txtBacharMae = New Telerik.Reporting.TextBox()
            Me.TextBox86 = New Telerik.Reporting.TextBox()
            Me.txtBacharEE = New Telerik.Reporting.TextBox()
            Me.TextBox88 = New Telerik.Reporting.TextBox()
            Me.Panel24 = New Telerik.Reporting.Panel()
            Me.TextBox53 = New Telerik.Reporting.TextBox()
            Me.txtLicencPai = New Telerik.Reporting.TextBox()
            Me.TextBox84 = New Telerik.Reporting.TextBox()
            Me.txtLicencMae = New Telerik.Reporting.TextBox()
            Me.TextBox89 = New Telerik.Reporting.TextBox()
            Me.txtLicencEE = New Telerik.Reporting.TextBox()
            Me.TextBox92 = New Telerik.Reporting.TextBox()
            Me.Panel25 = New Telerik.Reporting.Panel()
            Me.TextBox54 = New Telerik.Reporting.TextBox()
            Me.txtMestrPai = New Telerik.Reporting.TextBox()
            Me.TextBox87 = New Telerik.Reporting.TextBox()
            Me.txtMestrMae = New Telerik.Reporting.TextBox()
            Me.TextBox93 = New Telerik.Reporting.TextBox()
            Me.txtMestrEE = New Telerik.Reporting.TextBox()
            Me.TextBox95 = New Telerik.Reporting.TextBox()
            Me.Panel26 = New Telerik.Reporting.Panel()
            Me.TextBox55 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaOutremPai = New Telerik.Reporting.TextBox()
            Me.TextBox91 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaOutremMae = New Telerik.Reporting.TextBox()
            Me.TextBox96 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaOutremEE = New Telerik.Reporting.TextBox()
            Me.TextBox99 = New Telerik.Reporting.TextBox()
            Me.Panel15 = New Telerik.Reporting.Panel()
            Me.TextBox26 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaPropriaIsoladoPai = New Telerik.Reporting.TextBox()
            Me.TextBox94 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaPropriaIsoladoMae = New Telerik.Reporting.TextBox()
            Me.TextBox101 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaPropriaIsoladaEE = New Telerik.Reporting.TextBox()
            Me.TextBox103 = New Telerik.Reporting.TextBox()
            Me.Panel27 = New Telerik.Reporting.Panel()
            Me.TextBox60 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaPropriaEmpPai = New Telerik.Reporting.TextBox()
            Me.TextBox104 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaPropriaEmprMae = New Telerik.Reporting.TextBox()
            Me.TextBox106 = New Telerik.Reporting.TextBox()
            Me.txtTrabContaPropriaEmpEE = New Telerik.Reporting.TextBox()
            Me.TextBox108 = New Telerik.Reporting.TextBox()
            Me.Panel28 = New Telerik.Reporting.Panel()
            Me.TextBox78 = New Telerik.Reporting.TextBox()
            Me.txtDesempPai = New Telerik.Reporting.TextBox()
            Me.TextBox98 = New Telerik.Reporting.TextBox()
            Me.txtDesempMae = New Telerik.Reporting.TextBox()
            Me.TextBox107 = New Telerik.Reporting.TextBox()
            Me.txtDesempEE = New Telerik.Reporting.TextBox()
            Me.TextBox112 = New Telerik.Reporting.TextBox()
            Me.Panel29 = New Telerik.Reporting.Panel()
            Me.TextBox90 = New Telerik.Reporting.TextBox()
            Me.txtEstudantPai = New Telerik.Reporting.TextBox()
            Me.TextBox110 = New Telerik.Reporting.TextBox()
            Me.txtEstudantMae = New Telerik.Reporting.TextBox()
            Me.TextBox114 = New Telerik.Reporting.TextBox()
            Me.txtEstudantEE = New Telerik.Reporting.TextBox()
            Me.TextBox116 = New Telerik.Reporting.TextBox()
            Me.Panel30 = New Telerik.Reporting.Panel()
            Me.TextBox105 = New Telerik.Reporting.TextBox()
            Me.txtDomesticoPai = New Telerik.Reporting.TextBox()
            Me.TextBox115 = New Telerik.Reporting.TextBox()
            Me.txtDomesticaMae = New Telerik.Reporting.TextBox()
            Me.TextBox123 = New Telerik.Reporting.TextBox()
            Me.txtDomesticoEE = New Telerik.Reporting.TextBox()
            Me.TextBox125 = New Telerik.Reporting.TextBox()
            Me.Panel31 = New Telerik.Reporting.Panel()
            Me.TextBox113 = New Telerik.Reporting.TextBox()
            Me.txtReformadoPai = New Telerik.Reporting.TextBox()
            Me.TextBox124 = New Telerik.Reporting.TextBox()
            Me.txtReformadoMae = New Telerik.Reporting.TextBox()
            Me.TextBox127 = New Telerik.Reporting.TextBox()
            Me.txtReformadoEE = New Telerik.Reporting.TextBox()
            Me.TextBox129 = New Telerik.Reporting.TextBox()
            Me.Panel32 = New Telerik.Reporting.Panel()
            Me.TextBox117 = New Telerik.Reporting.TextBox()
            Me.txtOutraPai = New Telerik.Reporting.TextBox()
            Me.TextBox128 = New Telerik.Reporting.TextBox()
            Me.txtOutraMae = New Telerik.Reporting.TextBox()
            Me.TextBox131 = New Telerik.Reporting.TextBox()
            Me.txtOutraEE = New Telerik.Reporting.TextBox()
            Me.TextBox133 = New Telerik.Reporting.TextBox()
            Me.Panel5 = New Telerik.Reporting.Panel()
            Me.TextBox58 = New Telerik.Reporting.TextBox()
            Me.Panel53 = New Telerik.Reporting.Panel()
            Me.txt_moradaREs = New Telerik.Reporting.TextBox()
            Me.txtResidencia = New Telerik.Reporting.TextBox()
            Me.TextBox30 = New Telerik.Reporting.TextBox()
            Me.Panel54 = New Telerik.Reporting.Panel()
            Me.txt_MoradaCP = New Telerik.Reporting.TextBox()
            Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
            Me.TextBox31 = New Telerik.Reporting.TextBox()
            Me.Panel55 = New Telerik.Reporting.Panel()
            Me.txt_MoradaDistrito = New Telerik.Reporting.TextBox()
            Me.txtMorada_Distrito = New Telerik.Reporting.TextBox()
            Me.TextBox33 = New Telerik.Reporting.TextBox()
            Me.Panel56 = New Telerik.Reporting.Panel()
            Me.txt_MoradaConcelho = New Telerik.Reporting.TextBox()
            Me.txtMorada_Concelho = New Telerik.Reporting.TextBox()
            Me.TextBox119 = New Telerik.Reporting.TextBox()
            Me.Panel57 = New Telerik.Reporting.Panel()
            Me.txt_MoradaFreguesia = New Telerik.Reporting.TextBox()
            Me.txtMorada_Freguesia = New Telerik.Reporting.TextBox()
            Me.TextBox151 = New Telerik.Reporting.TextBox()
            Me.Panel62 = New Telerik.Reporting.Panel()
            Me.txt_outros = New Telerik.Reporting.TextBox()
            Me.Panel3 = New Telerik.Reporting.Panel()
            Me.txt_outrosTIEC = New Telerik.Reporting.TextBox()
            Me.txtTemNet = New Telerik.Reporting.TextBox()
            Me.TextBox118 = New Telerik.Reporting.TextBox()
            Me.Panel49 = New Telerik.Reporting.Panel()
            Me.txt_outrosTCEC = New Telerik.Reporting.TextBox()
            Me.txtTemPC = New Telerik.Reporting.TextBox()
            Me.TextBox100 = New Telerik.Reporting.TextBox()
            Me.Panel50 = New Telerik.Reporting.Panel()
            Me.txt_outrosEMAIL = New Telerik.Reporting.TextBox()
            Me.txtOutrosEmail = New Telerik.Reporting.TextBox()
            Me.TextBox15 = New Telerik.Reporting.TextBox()
            Me.Panel51 = New Telerik.Reporting.Panel()
            Me.txt_outrosTelemovel = New Telerik.Reporting.TextBox()
            Me.txtOutrosTelemovel = New Telerik.Reporting.TextBox()
            Me.TextBox16 = New Telerik.Reporting.TextBox()
            Me.Panel52 = New Telerik.Reporting.Panel()
            Me.txt_outrosTelefone = New Telerik.Reporting.TextBox()
            Me.txtOutrosTelf = New Telerik.Reporting.TextBox()
            Me.TextBox17 = New Telerik.Reporting.TextBox()
            Me.Panel63 = New Telerik.Reporting.Panel()
            Me.TextBox13 = New Telerik.Reporting.TextBox()
            Me.Panel6 = New Telerik.Reporting.Panel()
            Me.TextBox34 = New Telerik.Reporting.TextBox()
            Me.txtNomePai = New Telerik.Reporting.TextBox()
            Me.TextBox36 = New Telerik.Reporting.TextBox()
            Me.Panel7 = New Telerik.Reporting.Panel()
            Me.TextBox35 = New Telerik.Reporting.TextBox()
            Me.txtTelfPai = New Telerik.Reporting.TextBox()
            Me.TextBox46 = New Telerik.Reporting.TextBox()
            Me.Panel9 = New Telerik.Reporting.Panel()
            Me.TextBox37 = New Telerik.Reporting.TextBox()
            Me.txtEmailPai = New Telerik.Reporting.TextBox()
            Me.TextBox120 = New Telerik.Reporting.TextBox()
            Me.Panel45 = New Telerik.Reporting.Panel()
            Me.TextBox50 = New Telerik.Reporting.TextBox()
            Me.txtNIFPai = New Telerik.Reporting.TextBox()
            Me.TextBox146 = New Telerik.Reporting.TextBox()
            Me.Panel46 = New Telerik.Reporting.Panel()
            Me.TextBox121 = New Telerik.Reporting.TextBox()
            Me.txtNacionalidadePai = New Telerik.Reporting.TextBox()
            Me.TextBox148 = New Telerik.Reporting.TextBox()
            Me.Panel47 = New Telerik.Reporting.Panel()
            Me.TextBox147 = New Telerik.Reporting.TextBox()
            Me.txtNaturalidadePai = New Telerik.Reporting.TextBox()
            Me.TextBox150 = New Telerik.Reporting.TextBox()
            Me.Panel48 = New Telerik.Reporting.Panel()
            Me.TextBox149 = New Telerik.Reporting.TextBox()
            Me.txtProfissaoPai = New Telerik.Reporting.TextBox()
            Me.TextBox152 = New Telerik.Reporting.TextBox()
            Me.TextBox154 = New Telerik.Reporting.TextBox()
            Me.txtResidenciaPai = New Telerik.Reporting.TextBox()
            Me.TextBox155 = New Telerik.Reporting.TextBox()
            Me.txtCodPostalPai = New Telerik.Reporting.TextBox()
            Me.TextBox157 = New Telerik.Reporting.TextBox()
            Me.TextBox158 = New Telerik.Reporting.TextBox()
            Me.Panel64 = New Telerik.Reporting.Panel()
            Me.txt_mae = New Telerik.Reporting.TextBox()
            Me.Panel10 = New Telerik.Reporting.Panel()
            Me.txt_maeNome = New Telerik.Reporting.TextBox()
            Me.txtNomeMae = New Telerik.Reporting.TextBox()
            Me.TextBox38 = New Telerik.Reporting.TextBox()
            Me.Panel41 = New Telerik.Reporting.Panel()
            Me.TextBox47 = New Telerik.Reporting.TextBox()
            Me.txtNacionalidadeMae = New Telerik.Reporting.TextBox()
            Me.TextBox142 = New Telerik.Reporting.TextBox()
            Me.Panel43 = New Telerik.Reporting.Panel()
            Me.TextBox40 = New Telerik.Reporting.TextBox()
            Me.txtEmailMae = New Telerik.Reporting.TextBox()
            Me.TextBox144 = New Telerik.Reporting.TextBox()
            Me.Panel42 = New Telerik.Reporting.Panel()
            Me.TextBox41 = New Telerik.Reporting.TextBox()
            Me.txtNIFMae = New Telerik.Reporting.TextBox()
            Me.TextBox143 = New Telerik.Reporting.TextBox()
            Me.Panel11 = New Telerik.Reporting.Panel()
            Me.TextBox48 = New Telerik.Reporting.TextBox()
            Me.txtNaturalidadeMae = New Telerik.Reporting.TextBox()
            Me.TextBox102 = New Telerik.Reporting.TextBox()
            Me.Panel44 = New Telerik.Reporting.Panel()
            Me.TextBox39 = New Telerik.Reporting.TextBox()
            Me.txtTelfMae = New Telerik.Reporting.TextBox()
            Me.TextBox145 = New Telerik.Reporting.TextBox()
            Me.Panel8 = New Telerik.Reporting.Panel()
            Me.TextBox42 = New Telerik.Reporting.TextBox()
            Me.txtProfissaoMae = New Telerik.Reporting.TextBox()
            Me.TextBox97 = New Telerik.Reporting.TextBox()
            Me.Panel58 = New Telerik.Reporting.Panel()
            Me.TextBox160 = New Telerik.Reporting.TextBox()
            Me.txtResidenciaMae = New Telerik.Reporting.TextBox()
            Me.TextBox163 = New Telerik.Reporting.TextBox()
            Me.Panel59 = New Telerik.Reporting.Panel()
            Me.TextBox161 = New Telerik.Reporting.TextBox()
            Me.txtCodPostalMae = New Telerik.Reporting.TextBox()
            Me.TextBox164 = New Telerik.Reporting.TextBox()
            Me.Panel65 = New Telerik.Reporting.Panel()
            Me.txt_EEducacao = New Telerik.Reporting.TextBox()
            Me.Panel20 = New Telerik.Reporting.Panel()
            Me.TextBox80 = New Telerik.Reporting.TextBox()
            Me.txtProfissaoEE = New Telerik.Reporting.TextBox()
            Me.TextBox126 = New Telerik.Reporting.TextBox()
            Me.Panel33 = New Telerik.Reporting.Panel()
            Me.TextBox122 = New Telerik.Reporting.TextBox()
            Me.txtNaturalidadeEE = New Telerik.Reporting.TextBox()
            Me.TextBox132 = New Telerik.Reporting.TextBox()
            Me.Panel34 = New Telerik.Reporting.Panel()
            Me.TextBox134 = New Telerik.Reporting.TextBox()
            Me.txtNIFEE = New Telerik.Reporting.TextBox()
            Me.TextBox136 = New Telerik.Reporting.TextBox()
            Me.Panel35 = New Telerik.Reporting.Panel()
            Me.TextBox137 = New Telerik.Reporting.TextBox()
            Me.txtNacionalidadeEE = New Telerik.Reporting.TextBox()
            Me.TextBox139 = New Telerik.Reporting.TextBox()
            Me.Panel37 = New Telerik.Reporting.Panel()
            Me.TextBox138 = New Telerik.Reporting.TextBox()
            Me.txtEmailEE = New Telerik.Reporting.TextBox()
            Me.TextBox141 = New Telerik.Reporting.TextBox()
            Me.Panel36 = New Telerik.Reporting.Panel()
            Me.TextBox49 = New Telerik.Reporting.TextBox()
            Me.txtTelefoneEE = New Telerik.Reporting.TextBox()
            Me.TextBox51 = New Telerik.Reporting.TextBox()
            Me.Panel38 = New Telerik.Reporting.Panel()
            Me.TextBox45 = New Telerik.Reporting.TextBox()
            Me.txtNomeEE = New Telerik.Reporting.TextBox()
            Me.TextBox52 = New Telerik.Reporting.TextBox()
            Me.Panel39 = New Telerik.Reporting.Panel()
            Me.TextBox130 = New Telerik.Reporting.TextBox()
            Me.TextBox135 = New Telerik.Reporting.TextBox()
            Me.Panel40 = New Telerik.Reporting.Panel()
            Me.TextBox44 = New Telerik.Reporting.TextBox()
            Me.txtGrauParentesco = New Telerik.Reporting.TextBox()
            Me.TextBox140 = New Telerik.Reporting.TextBox()
            Me.Panel60 = New Telerik.Reporting.Panel()
            Me.TextBox156 = New Telerik.Reporting.TextBox()
            Me.txtResidenciaEE = New Telerik.Reporting.TextBox()
            Me.TextBox166 = New Telerik.Reporting.TextBox()
            Me.Panel61 = New Telerik.Reporting.Panel()
            Me.TextBox167 = New Telerik.Reporting.TextBox()
            Me.txtCodigoPostalEE = New Telerik.Reporting.TextBox()
            Me.TextBox169 = New Telerik.Reporting.TextBox()
            Me.TextBox71 = New Telerik.Reporting.TextBox()
            Me.TextBox19 = New Telerik.Reporting.TextBox()
            Me.TextBox20 = New Telerik.Reporting.TextBox()
            Me.TextBox4 = New Telerik.Reporting.TextBox()
            Me.TextBox7 = New Telerik.Reporting.TextBox()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.txt_Impressao = New Telerik.Reporting.TextBox()
            Me.TextBox111 = New Telerik.Reporting.TextBox()
            Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
            Me.txtTelfEscola = New Telerik.Reporting.TextBox()
            Me.txtFaxEscola = New Telerik.Reporting.TextBox()
            Me.txtEmailEscola = New Telerik.Reporting.TextBox()
            Me.txtMoradaEScola = New Telerik.Reporting.TextBox()
            Me.TextBox3 = New Telerik.Reporting.TextBox()
            Me.TextBox9 = New Telerik.Reporting.TextBox()
            Me.TextBox5 = New Telerik.Reporting.TextBox()
            Me.TextBox10 = New Telerik.Reporting.TextBox()
            Me.TextBox22 = New Telerik.Reporting.TextBox()
            Me.TextBox18 = New Telerik.Reporting.TextBox()
            Me.TextBox56 = New Telerik.Reporting.TextBox()
            Me.TextBox1 = New Telerik.Reporting.TextBox()
            Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
            Me.TextBox153 = New Telerik.Reporting.TextBox()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'TextBox259
            '
            Me.TextBox259.Name = "TextBox259"
            Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0049538612365723R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox259.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox259.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox259.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox259.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox259.Style.Color = System.Drawing.Color.Navy
            Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox259, "TextBox259")
            '
            'TextBox261
            '
            Me.TextBox261.Name = "TextBox261"
            Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.873288154602051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox261.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox261.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox261.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox261.Style.Color = System.Drawing.Color.Navy
            Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox261, "TextBox261")
            '
            'TextBox277
            '
            Me.TextBox277.Name = "TextBox277"
            Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.456759929656982R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox277.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox277.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox277.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox277.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox277.Style.Color = System.Drawing.Color.Navy
            Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox277, "TextBox277")
            '
            'TextBox278
            '
            Me.TextBox278.Name = "TextBox278"
            Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.336806297302246R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox278.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox278.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox278.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox278.Style.Color = System.Drawing.Color.Navy
            Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox278, "TextBox278")
            '
            'TextBox280
            '
            Me.TextBox280.Name = "TextBox280"
            Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox280.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox280.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox280.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox280.Style.Color = System.Drawing.Color.Navy
            Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox280.StyleName = ""
            resources.ApplyResources(Me.TextBox280, "TextBox280")
            '
            'groupFooterSection1
            '
            FormattingRule4.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=Fields.ImprimirAssEE", Telerik.Reporting.FilterOperator.Equal, "FALSE")})
            FormattingRule4.Style.Visible = False
            Me.groupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
            Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R)
            Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
            Me.groupFooterSection1.Name = "groupFooterSection1"
            '
            'Panel4
            '
            Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox290, Me.TextBox291})
            Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
            Me.Panel4.Name = "Panel4"
            Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.91648292541504R), Telerik.Reporting.Drawing.Unit.Cm(1.0999974012374878R))
            Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'TextBox290
            '
            Me.TextBox290.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19979722797870636R), Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006R))
            Me.TextBox290.Name = "TextBox290"
            Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.41656494140625R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
            Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox290, "TextBox290")
            '
            'TextBox291
            '
            Me.TextBox291.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0997953414917R), Telerik.Reporting.Drawing.Unit.Cm(0.29999783635139465R))
            Me.TextBox291.Name = "TextBox291"
            Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7002031803131104R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
            Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox291, "TextBox291")
            '
            'groupHeaderSection1
            '
            Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
            Me.groupHeaderSection1.Name = "groupHeaderSection1"
            '
            'groupFooterSection2
            '
            FormattingRule5.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("=Fields.ImprimeRelatorioEB008a", Telerik.Reporting.FilterOperator.Equal, "FALSE")})
            FormattingRule5.Style.Visible = False
            Me.groupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
            Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(5.70000696182251R)
            Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox258, Me.Table1, Me.Table2, Me.TextBox279, Me.TextBox285, Me.TextBox286, Me.txtObs, Me.TextBox159, Me.txtEntEmpPai, Me.TextBox162, Me.txtEntEmpMAe})
            Me.groupFooterSection2.Name = "groupFooterSection2"
            '
            'TextBox258
            '
            Me.TextBox258.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000752210617065R))
            Me.TextBox258.Name = "TextBox258"
            Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997999668121338R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
            Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox258.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox258.Style.Color = System.Drawing.Color.Navy
            Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox258, "TextBox258")
            '
            'Table1
            '
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0049538612365723R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.873288631439209R)))
            Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table1.Body.SetCellContent(0, 0, Me.TextBox260)
            Me.Table1.Body.SetCellContent(0, 1, Me.TextBox262)
            Me.Table1.Body.SetCellContent(1, 0, Me.TextBox263)
            Me.Table1.Body.SetCellContent(1, 1, Me.TextBox264)
            Me.Table1.Body.SetCellContent(2, 0, Me.TextBox265)
            Me.Table1.Body.SetCellContent(2, 1, Me.TextBox266)
            Me.Table1.Body.SetCellContent(3, 0, Me.TextBox267)
            Me.Table1.Body.SetCellContent(3, 1, Me.TextBox268)
            TableGroup1.Name = "tableGroup"
            TableGroup1.ReportItem = Me.TextBox259
            TableGroup2.Name = "tableGroup1"
            TableGroup2.ReportItem = Me.TextBox261
            Me.Table1.ColumnGroups.Add(TableGroup1)
            Me.Table1.ColumnGroups.Add(TableGroup2)
            Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox260, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox259, Me.TextBox261})
            Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.410877327946764E-09R), Telerik.Reporting.Drawing.Unit.Cm(1.0229220390319824R))
            Me.Table1.Name = "Table1"
            TableGroup4.Name = "group3"
            TableGroup5.Name = "group4"
            TableGroup6.Name = "group5"
            TableGroup7.Name = "group6"
            TableGroup3.ChildGroups.Add(TableGroup4)
            TableGroup3.ChildGroups.Add(TableGroup5)
            TableGroup3.ChildGroups.Add(TableGroup6)
            TableGroup3.ChildGroups.Add(TableGroup7)
            TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
            TableGroup3.Name = "detailTableGroup"
            Me.Table1.RowGroups.Add(TableGroup3)
            Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.878241539001465R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
            Me.Table1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.Table1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.Table1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox260
            '
            Me.TextBox260.Name = "TextBox260"
            Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0049538612365723R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox260.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'TextBox262
            '
            Me.TextBox262.Name = "TextBox262"
            Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.873288154602051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox262.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox262.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'TextBox263
            '
            Me.TextBox263.Name = "TextBox263"
            Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0049540996551514R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox263.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox263.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox263.StyleName = ""
            '
            'TextBox264
            '
            Me.TextBox264.Name = "TextBox264"
            Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.873288154602051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox264.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox264.StyleName = ""
            '
            'TextBox265
            '
            Me.TextBox265.Name = "TextBox265"
            Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0049540996551514R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox265.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox265.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox265.StyleName = ""
            '
            'TextBox266
            '
            Me.TextBox266.Name = "TextBox266"
            Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.873288154602051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox266.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox266.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox266.StyleName = ""
            '
            'TextBox267
            '
            Me.TextBox267.Name = "TextBox267"
            Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0049540996551514R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox267.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox267.StyleName = ""
            '
            'TextBox268
            '
            Me.TextBox268.Name = "TextBox268"
            Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.873288154602051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox268.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox268.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox268.StyleName = ""
            '
            'Table2
            '
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.456760406494141R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.336805582046509R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R)))
            Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table2.Body.SetCellContent(0, 0, Me.TextBox269)
            Me.Table2.Body.SetCellContent(0, 1, Me.TextBox270)
            Me.Table2.Body.SetCellContent(1, 0, Me.TextBox271)
            Me.Table2.Body.SetCellContent(1, 1, Me.TextBox272)
            Me.Table2.Body.SetCellContent(2, 0, Me.TextBox273)
            Me.Table2.Body.SetCellContent(2, 1, Me.TextBox274)
            Me.Table2.Body.SetCellContent(3, 0, Me.TextBox275)
            Me.Table2.Body.SetCellContent(3, 1, Me.TextBox276)
            Me.Table2.Body.SetCellContent(0, 2, Me.TextBox281)
            Me.Table2.Body.SetCellContent(1, 2, Me.TextBox282)
            Me.Table2.Body.SetCellContent(2, 2, Me.TextBox283)
            Me.Table2.Body.SetCellContent(3, 2, Me.TextBox284)
            TableGroup8.Name = "tableGroup"
            TableGroup8.ReportItem = Me.TextBox277
            TableGroup9.Name = "tableGroup1"
            TableGroup9.ReportItem = Me.TextBox278
            TableGroup10.Name = "group7"
            TableGroup10.ReportItem = Me.TextBox280
            Me.Table2.ColumnGroups.Add(TableGroup8)
            Me.Table2.ColumnGroups.Add(TableGroup9)
            Me.Table2.ColumnGroups.Add(TableGroup10)
            Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284, Me.TextBox277, Me.TextBox278, Me.TextBox280})
            Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.122917175292969R), Telerik.Reporting.Drawing.Unit.Cm(1.0143824815750122R))
            Me.Table2.Name = "Table2"
            InitializeComponentPart2()
            InitializeComponentPart3()
            InitializeComponentPart4()
            InitializeComponentPart5()
            InitializeComponentPart6()
            InitializeComponentPart7()
            InitializeComponentPart8()
            InitializeComponentPart9()
            InitializeComponentPart10()
            InitializeComponentPart11()
            InitializeComponentPart12()
            InitializeComponentPart13()
        End Sub


    End Class
End Namespace
