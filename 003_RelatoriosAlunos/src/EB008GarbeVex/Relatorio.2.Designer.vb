Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTA: o Designer de Relatórios necessita do código a seguir
    'Pode ser modificado usando o designer de relatórios.  
    'Não modifique usando o editor de código.
    Private Sub InitializeComponentPart2()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(29.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageHeaderSection1.Style.Color = System.Drawing.Color.Black
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.pbLogoCentral.MimeType = ""
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.0R), Telerik.Reporting.Drawing.Unit.Mm(13.0R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Value = ""
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014417723752558231R), Telerik.Reporting.Drawing.Unit.Cm(1.9002004861831665R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98527717590332R), Telerik.Reporting.Drawing.Unit.Cm(0.80010014772415161R))
        Me.txtNomeEscola.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeEscola.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomeEscola, "txtNomeEscola")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(261.00003051757812R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.txt_atualizacaoDados, Me.Painel_dadosObjeto, Me.txt_campovazio1, Me.txt_campovazio2, Me.txt_campovazio3, Me.txt_campovazio6, Me.txt_campovazio7, Me.TextBox2, Me.Panel5, Me.Panel63, Me.Panel64, Me.Panel65, Me.txtNumBeneficiario, Me.txtSistemaSaude, Me.TextBox61, Me.txt_SistemaSaude, Me.txt_caixabranco1, Me.Panel12, Me.txt_NID, Me.txt_NBeneficiario, Me.Shape4, Me.Shape5, Me.TextBox15, Me.pnlHabilitacoes})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.detail.Style.Color = System.Drawing.Color.Gray
        Me.detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_escola, Me.txtEscola, Me.txtNumProcesso, Me.txt_numPROCESSO})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.01676025427877903R), Telerik.Reporting.Drawing.Unit.Cm(0.93263846635818481R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.956901550292969R), Telerik.Reporting.Drawing.Unit.Cm(0.51923495531082153R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_escola
        '
        Me.txt_escola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txt_escola.Name = "txt_escola"
        Me.txt_escola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49989947676658631R))
        Me.txt_escola.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txt_escola.Style.BackgroundImage.MimeType = ""
        Me.txt_escola.Style.Color = System.Drawing.Color.White
        Me.txt_escola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_escola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_escola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_escola, "txt_escola")
        '
        'txtEscola
        '
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.019235340878367424R))
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.099400520324707R), Telerik.Reporting.Drawing.Unit.Cm(0.48076441884040833R))
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEscola, "txtEscola")
        '
        'txtNumProcesso
        '
        Me.txtNumProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.100002288818359R), Telerik.Reporting.Drawing.Unit.Cm(2.0186105587072234E-07R))
        Me.txtNumProcesso.Name = "txtNumProcesso"
        Me.txtNumProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8551472425460815R), Telerik.Reporting.Drawing.Unit.Cm(0.49999955296516418R))
        Me.txtNumProcesso.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumProcesso, "txtNumProcesso")
        '
        'txt_numPROCESSO
        '
        Me.txt_numPROCESSO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.599801063537598R), Telerik.Reporting.Drawing.Unit.Cm(0.019235340878367424R))
        Me.txt_numPROCESSO.Name = "txt_numPROCESSO"
        Me.txt_numPROCESSO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.txt_numPROCESSO.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_numPROCESSO.Style.BackgroundImage.MimeType = ""
        Me.txt_numPROCESSO.Style.Color = System.Drawing.Color.Navy
        Me.txt_numPROCESSO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_numPROCESSO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_numPROCESSO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_numPROCESSO, "txt_numPROCESSO")
        '
        'txt_atualizacaoDados
        '
        Me.txt_atualizacaoDados.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6316671371459961R), Telerik.Reporting.Drawing.Unit.Cm(1.5999997854232788R))
        Me.txt_atualizacaoDados.Name = "txt_atualizacaoDados"
        Me.txt_atualizacaoDados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2999992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.78452306985855103R))
        Me.txt_atualizacaoDados.Style.Color = System.Drawing.Color.Black
        Me.txt_atualizacaoDados.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        resources.ApplyResources(Me.txt_atualizacaoDados, "txt_atualizacaoDados")
        '
        'Painel_dadosObjeto
        '
        Me.Painel_dadosObjeto.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_nome, Me.txt_sexo, Me.txt_CC, Me.txt_DataNascimento, Me.txt_NIF, Me.txt_ArquivoID, Me.txt_naturalidade, Me.txt_nacionalidade, Me.txtNome, Me.txtSexo, Me.txtDataNascimento, Me.txtCC, Me.txtNIF, Me.txtValidade, Me.txtNaturalidade, Me.txtNacionalidade})
        Me.Painel_dadosObjeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.01676025427877903R), Telerik.Reporting.Drawing.Unit.Cm(1.5999997854232788R))
        Me.Painel_dadosObjeto.Name = "Painel_dadosObjeto"
        Me.Painel_dadosObjeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4883232116699219R), Telerik.Reporting.Drawing.Unit.Cm(3.3002011775970459R))
        Me.Painel_dadosObjeto.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Painel_dadosObjeto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_nome
        '
        Me.txt_nome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980086386203766R), Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R))
        Me.txt_nome.Name = "txt_nome"
        Me.txt_nome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_nome.Style.Color = System.Drawing.Color.Navy
        Me.txt_nome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_nome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_nome, "txt_nome")
        '
        'txt_sexo
        '
        Me.txt_sexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980086386203766R), Telerik.Reporting.Drawing.Unit.Cm(0.63020050525665283R))
        Me.txt_sexo.Name = "txt_sexo"
        Me.txt_sexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_sexo.Style.Color = System.Drawing.Color.Navy
        Me.txt_sexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_sexo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_sexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_sexo, "txt_sexo")
        '
        'txt_CC
        '
        Me.txt_CC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1998009979724884R), Telerik.Reporting.Drawing.Unit.Cm(1.0604008436203003R))
        Me.txt_CC.Name = "txt_CC"
        Me.txt_CC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_CC.Style.Color = System.Drawing.Color.Navy
        Me.txt_CC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_CC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_CC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_CC, "txt_CC")
        '
        'txt_DataNascimento
        '
        Me.txt_DataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.63020050525665283R))
        Me.txt_DataNascimento.Name = "txt_DataNascimento"
        Me.txt_DataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4995830059051514R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_DataNascimento.Style.Color = System.Drawing.Color.Navy
        Me.txt_DataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_DataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_DataNascimento, "txt_DataNascimento")
        '
        'txt_NIF
        '
        Me.txt_NIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(1.0604008436203003R))
        Me.txt_NIF.Name = "txt_NIF"
        Me.txt_NIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999980926513672R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_NIF.Style.Color = System.Drawing.Color.Navy
        Me.txt_NIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_NIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NIF, "txt_NIF")
        '
        'txt_ArquivoID
        '
        Me.txt_ArquivoID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980096817016602R), Telerik.Reporting.Drawing.Unit.Cm(1.4906013011932373R))
        Me.txt_ArquivoID.Name = "txt_ArquivoID"
        Me.txt_ArquivoID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2744681835174561R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_ArquivoID.Style.Color = System.Drawing.Color.Navy
        Me.txt_ArquivoID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ArquivoID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ArquivoID.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_ArquivoID, "txt_ArquivoID")
        '
        'txt_naturalidade
        '
        Me.txt_naturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980046153068542R), Telerik.Reporting.Drawing.Unit.Cm(2.4000005722045898R))
        Me.txt_naturalidade.Name = "txt_naturalidade"
        Me.txt_naturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_naturalidade.Style.Color = System.Drawing.Color.Navy
        Me.txt_naturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_naturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_naturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_naturalidade, "txt_naturalidade")
        '
        'txt_nacionalidade
        '
        Me.txt_nacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1998009979724884R), Telerik.Reporting.Drawing.Unit.Cm(2.830199956893921R))
        Me.txt_nacionalidade.Name = "txt_nacionalidade"
        Me.txt_nacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8999993801116943R), Telerik.Reporting.Drawing.Unit.Cm(0.43000000715255737R))
        Me.txt_nacionalidade.Style.Color = System.Drawing.Color.Navy
        Me.txt_nacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_nacionalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_nacionalidade, "txt_nacionalidade")
        '
        'txtNome
        '
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(0.20000030100345612R))
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.429999977350235R))
        Me.txtNome.Style.Color = System.Drawing.Color.Black
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNome, "txtNome")
        '
        'txtSexo
        '
        Me.txtSexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(0.63020050525665283R))
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9995996952056885R), Telerik.Reporting.Drawing.Unit.Cm(0.42999958992004395R))
        Me.txtSexo.Style.Color = System.Drawing.Color.Black
        Me.txtSexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSexo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSexo, "txtSexo")
        '
        'txtDataNascimento
        '
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5995836257934571R), Telerik.Reporting.Drawing.Unit.Cm(0.63020050525665283R))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3002164363861084R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtDataNascimento.Style.Color = System.Drawing.Color.Black
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataNascimento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtDataNascimento, "txtDataNascimento")
        '
        'txtCC
        '
        Me.txtCC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(1.060401201248169R))
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9995994567871094R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtCC.Style.Color = System.Drawing.Color.Black
        Me.txtCC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCC, "txtCC")
        '
        'txtNIF
        '
        Me.txtNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.060401201248169R))
        Me.txtNIF.Name = "txtNIF"
        Me.txtNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtNIF.Style.Color = System.Drawing.Color.Black
        Me.txtNIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIF, "txtNIF")
        '
        'txtValidade
        '
        Me.txtValidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4744689464569092R), Telerik.Reporting.Drawing.Unit.Cm(1.4906017780303955R))
        Me.txtValidade.Name = "txtValidade"
        Me.txtValidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4253330230712891R), Telerik.Reporting.Drawing.Unit.Cm(0.42999958992004395R))
        Me.txtValidade.Style.Color = System.Drawing.Color.Black
        Me.txtValidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtValidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtValidade, "txtValidade")
        '
        'txtNaturalidade
        '
        Me.txtNaturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(2.400000810623169R))
        Me.txtNaturalidade.Name = "txtNaturalidade"
        Me.txtNaturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7997989654541016R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtNaturalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidade, "txtNaturalidade")
        '
        'txtNacionalidade
        '
        Me.txtNacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(2.8302011489868164R))
        Me.txtNacionalidade.Name = "txtNacionalidade"
        Me.txtNacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7997989654541016R), Telerik.Reporting.Drawing.Unit.Cm(0.42999798059463501R))
        Me.txtNacionalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidade, "txtNacionalidade")
        '
        'txt_campovazio1
        '
        Me.txt_campovazio1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6385421752929688R), Telerik.Reporting.Drawing.Unit.Cm(2.3847224712371826R))
        Me.txt_campovazio1.Name = "txt_campovazio1"
        Me.txt_campovazio1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio1, "txt_campovazio1")
        '
        'txt_campovazio2
        '
        Me.txt_campovazio2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638742446899414R), Telerik.Reporting.Drawing.Unit.Cm(2.8847224712371826R))
        Me.txt_campovazio2.Name = "txt_campovazio2"
        Me.txt_campovazio2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio2.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio2, "txt_campovazio2")
        '
        'txt_campovazio3
        '
        Me.txt_campovazio3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638742446899414R), Telerik.Reporting.Drawing.Unit.Cm(3.3847227096557617R))
        Me.txt_campovazio3.Name = "txt_campovazio3"
        Me.txt_campovazio3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio3, "txt_campovazio3")
        '
        'txt_campovazio6
        '
        Me.txt_campovazio6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638742446899414R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.txt_campovazio6.Name = "txt_campovazio6"
        Me.txt_campovazio6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio6, "txt_campovazio6")
        '
        'txt_campovazio7
        '
        Me.txt_campovazio7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638742446899414R), Telerik.Reporting.Drawing.Unit.Cm(4.5002007484436035R))
        Me.txt_campovazio7.Name = "txt_campovazio7"
        Me.txt_campovazio7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio7.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio7, "txt_campovazio7")
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014417723752558231R), Telerik.Reporting.Drawing.Unit.Cm(0.20000050961971283R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.950199127197266R), Telerik.Reporting.Drawing.Unit.Cm(0.59999948740005493R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox58, Me.Panel53, Me.Panel54, Me.Panel55, Me.Panel56, Me.Panel57})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.5999999046325684R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001955032348633R), Telerik.Reporting.Drawing.Unit.Mm(19.531517028808594R))
        '
        'TextBox58
        '
        Me.TextBox58.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019974152382928878R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.397593230009079R), Telerik.Reporting.Drawing.Unit.Mm(19.531517028808594R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Navy
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        '
        'Panel53
        '
        Me.Panel53.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_moradaREs, Me.txtResidencia, Me.TextBox30})
        Me.Panel53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        '
        'txt_moradaREs
        '
        Me.txt_moradaREs.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_moradaREs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_moradaREs.Name = "txt_moradaREs"
        Me.txt_moradaREs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.999899685382843R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_moradaREs.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_moradaREs.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_moradaREs.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_moradaREs.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_moradaREs.Style.Color = System.Drawing.Color.Navy
        Me.txt_moradaREs.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_moradaREs.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_moradaREs.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_moradaREs, "txt_moradaREs")
        '
        'txtResidencia
        '
        Me.txtResidencia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtResidencia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.999899685382843R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtResidencia.Name = "txtResidencia"
        Me.txtResidencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtResidencia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidencia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidencia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidencia.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtResidencia.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidencia.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidencia.Style.Color = System.Drawing.Color.Black
        Me.txtResidencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidencia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidencia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidencia, "txtResidencia")
        '
        'TextBox30
        '
        Me.TextBox30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0998992919921875R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4668207168579102R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        '
        'Panel54
        '
        Me.Panel54.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaCP, Me.txtCodigoPostal, Me.TextBox31})
        Me.Panel54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        '
        'txt_MoradaCP
        '
        Me.txt_MoradaCP.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaCP.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_MoradaCP.Name = "txt_MoradaCP"
        Me.txt_MoradaCP.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaCP.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaCP.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaCP.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_MoradaCP.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaCP.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaCP.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaCP.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaCP.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaCP, "txt_MoradaCP")
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtCodigoPostal.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodigoPostal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoPostal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoPostal.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtCodigoPostal.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoPostal.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoPostal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodigoPostal, "txtCodigoPostal")
        '
        'TextBox31
        '
        Me.TextBox31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0997991561889648R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.466822624206543R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        '
        'Panel55
        '
        Me.Panel55.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaDistrito, Me.txtMorada_Distrito, Me.TextBox33})
        Me.Panel55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.77999997138977051R))
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        '
        'txt_MoradaDistrito
        '
        Me.txt_MoradaDistrito.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaDistrito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_MoradaDistrito.Name = "txt_MoradaDistrito"
        Me.txt_MoradaDistrito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0997989177703857R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaDistrito.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaDistrito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaDistrito.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_MoradaDistrito.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaDistrito.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaDistrito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaDistrito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaDistrito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaDistrito, "txt_MoradaDistrito")
    End Sub
End Class
End Namespace
