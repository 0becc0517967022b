Namespace Relatorios.Alunos.EB008GarbeVex
Partial Class Relatorio

    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.footerAssinaturaEE = New Telerik.Reporting.GroupFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox290 = New Telerik.Reporting.TextBox()
        Me.TextBox291 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.footerEspacamento = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.footerContactos = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox279 = New Telerik.Reporting.TextBox()
        Me.tblContactos = New Telerik.Reporting.Table()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.footerIrmaos = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox258 = New Telerik.Reporting.TextBox()
        Me.tblIrmaos = New Telerik.Reporting.Table()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.footerDeslocacao = New Telerik.Reporting.GroupFooterSection()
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
        Me.TextBox2 = New Telerik.Reporting.TextBox()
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
        Me.Panel43 = New Telerik.Reporting.Panel()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.txtEmailMae = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.Panel44 = New Telerik.Reporting.Panel()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.txtTelfMae = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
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
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txtNumBeneficiario = New Telerik.Reporting.TextBox()
        Me.txtSistemaSaude = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.txt_SistemaSaude = New Telerik.Reporting.TextBox()
        Me.txt_caixabranco1 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txtNumSS = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.txtNumCGA = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.txt_NID = New Telerik.Reporting.TextBox()
        Me.txt_NBeneficiario = New Telerik.Reporting.TextBox()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.pnlHabilitacoes = New Telerik.Reporting.Panel()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.pnlSemHab = New Telerik.Reporting.Panel()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.txtSemHabPai = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtSemHabMae = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.txtSemHabEE = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.pnlHab1Ciclo = New Telerik.Reporting.Panel()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.txtPrimeiroCicloPai = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.txtPrimeiroCicloMae = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.txtPrimeiroCicloEE = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.pnlHab2Ciclo = New Telerik.Reporting.Panel()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtSegundoCicloPai = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.txtSegundoCicloMae = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtSegundoCicloEE = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.pnlHab3Ciclo = New Telerik.Reporting.Panel()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtTerceiroCicloPai = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.txtTerceiroCicloMae = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.txtTerceiroCicloEE = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.pnlHabSec = New Telerik.Reporting.Panel()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txtSecPai = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.txtSecMae = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.txtSecEE = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.pnlHabPosGraduacao = New Telerik.Reporting.Panel()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.txtPosGradPai = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.txtPosGradMae = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.txtPosGradEE = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.pnlHabBacharelato = New Telerik.Reporting.Panel()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.txtBacharPai = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.txtBacharMae = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.txtBacharEE = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.pnlHabLicenciatura = New Telerik.Reporting.Panel()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtLicencPai = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.txtLicencMae = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.txtLicencEE = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.pnlHabMestrado = New Telerik.Reporting.Panel()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.txtMestrPai = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.txtMestrMae = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.txtMestrEE = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.pnlHabDoutoramento = New Telerik.Reporting.Panel()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.txtDoutPai = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.txtDoutMae = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.txtDoutEE = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.pnlHabOutra = New Telerik.Reporting.Panel()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.txtOutraHabPai = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.txtOutrHabMae = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.txtOutraHabEE = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEScola = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox80.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox80.Style.Color = System.Drawing.Color.Navy
        Me.TextBox80.Style.Font.Bold = True
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox80, "TextBox80")
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox48.Style.Color = System.Drawing.Color.Navy
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox98.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox98.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox98.Style.Color = System.Drawing.Color.Navy
        Me.TextBox98.Style.Font.Bold = True
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox98, "TextBox98")
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox78, "TextBox78")
        '
        'footerAssinaturaEE
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.ImprimirAssEE", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        FormattingRule4.Style.Visible = False
        Me.footerAssinaturaEE.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.footerAssinaturaEE.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.footerAssinaturaEE.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
        Me.footerAssinaturaEE.Name = "footerAssinaturaEE"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox290, Me.TextBox291})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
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
        'footerEspacamento
        '
        Me.footerEspacamento.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.footerEspacamento.Name = "footerEspacamento"
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        '
        'footerContactos
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.ImprimeRelatorioEB008a", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        FormattingRule5.Style.Visible = False
        Me.footerContactos.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.footerContactos.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R)
        Me.footerContactos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox279, Me.tblContactos})
        Me.footerContactos.Name = "footerContactos"
        '
        'TextBox279
        '
        Me.TextBox279.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox279.Style.Color = System.Drawing.Color.Navy
        Me.TextBox279.Style.Font.Bold = True
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox279, "TextBox279")
        '
        'tblContactos
        '
        Me.tblContactos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(13.40000057220459R)))
        Me.tblContactos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R)))
        Me.tblContactos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R)))
        Me.tblContactos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.tblContactos.Body.SetCellContent(0, 0, Me.TextBox60)
        Me.tblContactos.Body.SetCellContent(0, 1, Me.TextBox47)
        Me.tblContactos.Body.SetCellContent(0, 2, Me.TextBox55)
        TableGroup1.Name = "tableGroup4"
        TableGroup1.ReportItem = Me.TextBox80
        TableGroup2.Name = "tableGroup5"
        TableGroup2.ReportItem = Me.TextBox42
        TableGroup3.Name = "tableGroup6"
        TableGroup3.ReportItem = Me.TextBox48
        Me.tblContactos.ColumnGroups.Add(TableGroup1)
        Me.tblContactos.ColumnGroups.Add(TableGroup2)
        Me.tblContactos.ColumnGroups.Add(TableGroup3)
        Me.tblContactos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox47, Me.TextBox55, Me.TextBox80, Me.TextBox42, Me.TextBox48})
        Me.tblContactos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
        Me.tblContactos.Name = "tblContactos"
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup5.Name = "detailTableGroup2"
        Me.tblContactos.RowGroups.Add(TableGroup5)
        Me.tblContactos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.tblContactos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox60, "TextBox60")
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        resources.ApplyResources(Me.TextBox55, "TextBox55")
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'footerIrmaos
        '
        Me.footerIrmaos.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1000030040740967R)
        Me.footerIrmaos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox258, Me.tblIrmaos})
        Me.footerIrmaos.Name = "footerIrmaos"
        '
        'TextBox258
        '
        Me.TextBox258.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.399598598480225R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox258.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox258.Style.Color = System.Drawing.Color.Navy
        Me.TextBox258.Style.Font.Bold = True
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox258, "TextBox258")
        '
        'tblIrmaos
        '
        Me.tblIrmaos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R)))
        Me.tblIrmaos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(16.599998474121094R)))
        Me.tblIrmaos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.tblIrmaos.Body.SetCellContent(0, 0, Me.TextBox90)
        Me.tblIrmaos.Body.SetCellContent(0, 1, Me.TextBox94)
        TableGroup6.Name = "tableGroup7"
        TableGroup6.ReportItem = Me.TextBox98
        TableGroup7.Name = "tableGroup8"
        TableGroup7.ReportItem = Me.TextBox78
        Me.tblIrmaos.ColumnGroups.Add(TableGroup6)
        Me.tblIrmaos.ColumnGroups.Add(TableGroup7)
        Me.tblIrmaos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox90, Me.TextBox94, Me.TextBox98, Me.TextBox78})
        Me.tblIrmaos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
        Me.tblIrmaos.Name = "tblIrmaos"
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup8.Name = "detailTableGroup3"
        Me.tblIrmaos.RowGroups.Add(TableGroup8)
        Me.tblIrmaos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.tblIrmaos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox90, "TextBox90")
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox94, "TextBox94")
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        '
        'footerDeslocacao
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("=Fields.ExibirDeslocacao", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        FormattingRule6.Style.Visible = False
        Me.footerDeslocacao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.footerDeslocacao.Height = Telerik.Reporting.Drawing.Unit.Cm(3.1999943256378174R)
        Me.footerDeslocacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox254, Me.Panel2})
        Me.footerDeslocacao.Name = "footerDeslocacao"
        Me.footerDeslocacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.footerDeslocacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox254
        '
        Me.TextBox254.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997999668121338R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox254.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox254.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox254.Style.Color = System.Drawing.Color.Navy
        Me.TextBox254.Style.Font.Bold = True
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox254, "TextBox254")
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.Shape1, Me.Shape2, Me.Shape3})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0999974012374878R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox255
        '
        Me.TextBox255.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09959723800420761R), Telerik.Reporting.Drawing.Unit.Cm(0.0999971255660057R))
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox255, "TextBox255")
        '
        'TextBox256
        '
        Me.TextBox256.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09979970008134842R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337R))
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4828121662139893R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox256, "TextBox256")
        '
        'TextBox257
        '
        Me.TextBox257.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09979970008134842R), Telerik.Reporting.Drawing.Unit.Cm(1.299998164176941R))
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4828121662139893R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox257, "TextBox257")
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.216458320617676R), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.583539962768555R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.Shape1.Style.Color = System.Drawing.Color.Silver
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.011458396911621R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7995991706848145R), Telerik.Reporting.Drawing.Unit.Cm(1.3000024557113647R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.39999711513519287R))
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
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
End Namespace
