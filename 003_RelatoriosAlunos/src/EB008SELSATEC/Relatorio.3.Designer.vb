Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox282
        '
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.StyleName = ""
        '
        'TextBox283
        '
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.StyleName = ""
        '
        'TextBox284
        '
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.StyleName = ""
        '
        'TextBox279
        '
        Me.TextBox279.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.128070831298828R), Telerik.Reporting.Drawing.Unit.Cm(0.30000752210617065R))
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9719293117523193R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox279.Style.Color = System.Drawing.Color.Navy
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox279, "TextBox279")
        '
        'TextBox285
        '
        Me.TextBox285.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.10000467300415R))
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox285.Style.Color = System.Drawing.Color.Navy
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox285, "TextBox285")
        '
        'TextBox286
        '
        Me.TextBox286.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.200100898742676R), Telerik.Reporting.Drawing.Unit.Cm(4.100008010864258R))
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox286.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox286, "TextBox286")
        '
        'txtObs
        '
        Me.txtObs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.128070831298828R), Telerik.Reporting.Drawing.Unit.Cm(5.000004768371582R))
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.788411140441895R), Telerik.Reporting.Drawing.Unit.Cm(1.4999967813491821R))
        Me.txtObs.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtObs.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtObs.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtObs.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        resources.ApplyResources(Me.txtObs, "txtObs")
        '
        'TextBox159
        '
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.029813701286911964R), Telerik.Reporting.Drawing.Unit.Cm(5.07697868347168R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.440000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox159.Style.Color = System.Drawing.Color.Navy
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox159, "TextBox159")
        '
        'txtEntEmpPai
        '
        Me.txtEntEmpPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.029947904869914055R), Telerik.Reporting.Drawing.Unit.Cm(5.579943656921387R))
        Me.txtEntEmpPai.Name = "txtEntEmpPai"
        Me.txtEntEmpPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.440000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.9999960660934448R))
        Me.txtEntEmpPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEntEmpPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEntEmpPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEntEmpPai.StyleName = ""
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.469987869262695R), Telerik.Reporting.Drawing.Unit.Cm(5.079744815826416R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.440000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox162.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox162.Style.Color = System.Drawing.Color.Navy
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox162, "TextBox162")
        '
        'txtEntEmpMAe
        '
        Me.txtEntEmpMAe.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.47014856338501R), Telerik.Reporting.Drawing.Unit.Cm(5.579943656921387R))
        Me.txtEntEmpMAe.Name = "txtEntEmpMAe"
        Me.txtEntEmpMAe.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.440000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.9999960660934448R))
        Me.txtEntEmpMAe.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEntEmpMAe.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEntEmpMAe.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEntEmpMAe.StyleName = ""
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'groupFooterSection
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("=Fields.ExibirDeslocacao", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        FormattingRule6.Style.Visible = False
        Me.groupFooterSection.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1999998837709427R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.groupFooterSection.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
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
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.pbLogoCentral.MimeType = ""
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.0R), Telerik.Reporting.Drawing.Unit.Mm(13.0R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Value = ""
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014417723752558231R), Telerik.Reporting.Drawing.Unit.Cm(1.9002004861831665R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98527717590332R), Telerik.Reporting.Drawing.Unit.Cm(0.8001001477241516R))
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(36.60000228881836R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.txt_atualizacaoDados, Me.Painel_dadosObjeto, Me.txt_campovazio1, Me.txt_campovazio2, Me.txt_campovazio6, Me.txt_campovazio7, Me.txt_NBeneficiario, Me.txt_NID, Me.Panel12, Me.txt_caixabranco1, Me.txt_SistemaSaude, Me.TextBox61, Me.TextBox2, Me.txtSistemaSaude, Me.txtNumBeneficiario, Me.TextBox6, Me.TextBox8, Me.Panel13, Me.Panel14, Me.Panel15, Me.Panel16, Me.TextBox26, Me.Panel17, Me.Panel18, Me.TextBox32, Me.TextBox43, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox57, Me.txtSoAlmoco, Me.txtCompleta, Me.txttrazDeCasa, Me.txtVaiACasa, Me.TextBox64, Me.txtTransParticular, Me.TextBox66, Me.TextBox67, Me.txtTransColegio, Me.TextBox69, Me.TextBox70, Me.Panel19, Me.TextBox74, Me.TextBox75, Me.Panel21, Me.Panel5, Me.Panel2, Me.Panel24, Me.Panel25, Me.Panel26})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.detail.Style.Color = System.Drawing.Color.Gray
        Me.detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_escola, Me.txtEscola, Me.txtNumProcesso, Me.txt_numPROCESSO})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.01676025427877903R), Telerik.Reporting.Drawing.Unit.Cm(0.9326384663581848R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.95690155029297R), Telerik.Reporting.Drawing.Unit.Cm(0.5192349553108215R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_escola
        '
        Me.txt_escola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txt_escola.Name = "txt_escola"
        Me.txt_escola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4998994767665863R))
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
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.099400520324707R), Telerik.Reporting.Drawing.Unit.Cm(0.4807644188404083R))
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEscola, "txtEscola")
        '
        'txtNumProcesso
        '
        Me.txtNumProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.10000228881836R), Telerik.Reporting.Drawing.Unit.Cm(2.0186105587072234E-07R))
        Me.txtNumProcesso.Name = "txtNumProcesso"
        Me.txtNumProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8551472425460815R), Telerik.Reporting.Drawing.Unit.Cm(0.4999995529651642R))
        Me.txtNumProcesso.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumProcesso, "txtNumProcesso")
        '
        'txt_numPROCESSO
        '
        Me.txt_numPROCESSO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.599801063537598R), Telerik.Reporting.Drawing.Unit.Cm(0.019235340878367424R))
        Me.txt_numPROCESSO.Name = "txt_numPROCESSO"
        Me.txt_numPROCESSO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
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
        Me.txt_atualizacaoDados.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.631667137145996R), Telerik.Reporting.Drawing.Unit.Cm(1.5999997854232788R))
        Me.txt_atualizacaoDados.Name = "txt_atualizacaoDados"
        Me.txt_atualizacaoDados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.784523069858551R))
        Me.txt_atualizacaoDados.Style.Color = System.Drawing.Color.Black
        Me.txt_atualizacaoDados.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        resources.ApplyResources(Me.txt_atualizacaoDados, "txt_atualizacaoDados")
        '
        'Painel_dadosObjeto
        '
        Me.Painel_dadosObjeto.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_nome, Me.txt_sexo, Me.txt_CC, Me.txt_DataNascimento, Me.txt_NIF, Me.txt_ArquivoID, Me.txt_naturalidade, Me.txt_nacionalidade, Me.txtNome, Me.txtSexo, Me.txtDataNascimento, Me.txtCC, Me.txtNIF, Me.txtValidade, Me.txtNaturalidade, Me.txtNacionalidade})
        Me.Painel_dadosObjeto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.01676025427877903R), Telerik.Reporting.Drawing.Unit.Cm(1.5999997854232788R))
        Me.Painel_dadosObjeto.Name = "Painel_dadosObjeto"
        Me.Painel_dadosObjeto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.488323211669922R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
        Me.Painel_dadosObjeto.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Painel_dadosObjeto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_nome
        '
        Me.txt_nome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980086386203766R), Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R))
        Me.txt_nome.Name = "txt_nome"
        Me.txt_nome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
        Me.txt_nome.Style.Color = System.Drawing.Color.Navy
        Me.txt_nome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_nome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_nome, "txt_nome")
        '
        'txt_sexo
        '
        Me.txt_sexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980086386203766R), Telerik.Reporting.Drawing.Unit.Cm(0.6302005052566528R))
        Me.txt_sexo.Name = "txt_sexo"
        Me.txt_sexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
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
        Me.txt_CC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
        Me.txt_CC.Style.Color = System.Drawing.Color.Navy
        Me.txt_CC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_CC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_CC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_CC, "txt_CC")
        '
        'txt_DataNascimento
        '
        Me.txt_DataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.6302005052566528R))
        Me.txt_DataNascimento.Name = "txt_DataNascimento"
        Me.txt_DataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4995830059051514R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
        Me.txt_DataNascimento.Style.Color = System.Drawing.Color.Navy
        Me.txt_DataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_DataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_DataNascimento, "txt_DataNascimento")
        '
        'txt_NIF
        '
        Me.txt_NIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(1.0604008436203003R))
        Me.txt_NIF.Name = "txt_NIF"
        Me.txt_NIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
        Me.txt_NIF.Style.Color = System.Drawing.Color.Navy
        Me.txt_NIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_NIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NIF, "txt_NIF")
        '
        'txt_ArquivoID
        '
        Me.txt_ArquivoID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980096817016602R), Telerik.Reporting.Drawing.Unit.Cm(1.4906013011932373R))
        Me.txt_ArquivoID.Name = "txt_ArquivoID"
        Me.txt_ArquivoID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.274468183517456R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
        Me.txt_ArquivoID.Style.Color = System.Drawing.Color.Navy
        Me.txt_ArquivoID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ArquivoID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ArquivoID.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_ArquivoID, "txt_ArquivoID")
        '
        'txt_naturalidade
        '
        Me.txt_naturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19980046153068542R), Telerik.Reporting.Drawing.Unit.Cm(2.1000006198883057R))
        Me.txt_naturalidade.Name = "txt_naturalidade"
        Me.txt_naturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
        Me.txt_naturalidade.Style.Color = System.Drawing.Color.Navy
        Me.txt_naturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_naturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_naturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_naturalidade, "txt_naturalidade")
        '
        'txt_nacionalidade
        '
        Me.txt_nacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1998009979724884R), Telerik.Reporting.Drawing.Unit.Cm(2.5302000045776367R))
        Me.txt_nacionalidade.Name = "txt_nacionalidade"
        Me.txt_nacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8999993801116943R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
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
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.79979944229126R), Telerik.Reporting.Drawing.Unit.Cm(0.429999977350235R))
        Me.txtNome.Style.Color = System.Drawing.Color.Black
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNome, "txtNome")
        '
        'txtSexo
        '
        Me.txtSexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(0.6302005052566528R))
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
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.599583625793457R), Telerik.Reporting.Drawing.Unit.Cm(0.6302005052566528R))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3002164363861084R), Telerik.Reporting.Drawing.Unit.Cm(0.4300003945827484R))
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
        Me.txtCC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9995994567871094R), Telerik.Reporting.Drawing.Unit.Cm(0.4300003945827484R))
        Me.txtCC.Style.Color = System.Drawing.Color.Black
        Me.txtCC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCC, "txtCC")
        '
        'txtNIF
        '
        Me.txtNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.060401201248169R))
        Me.txtNIF.Name = "txtNIF"
        Me.txtNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.4300003945827484R))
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
        Me.txtValidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.425333023071289R), Telerik.Reporting.Drawing.Unit.Cm(0.42999958992004395R))
        Me.txtValidade.Style.Color = System.Drawing.Color.Black
        Me.txtValidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtValidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtValidade, "txtValidade")
        '
        'txtNaturalidade
        '
        Me.txtNaturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R))
        Me.txtNaturalidade.Name = "txtNaturalidade"
        Me.txtNaturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.799798965454102R), Telerik.Reporting.Drawing.Unit.Cm(0.4300003945827484R))
        Me.txtNaturalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidade, "txtNaturalidade")
        '
        'txtNacionalidade
        '
        Me.txtNacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(2.5302011966705322R))
        Me.txtNacionalidade.Name = "txtNacionalidade"
        Me.txtNacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.799798965454102R), Telerik.Reporting.Drawing.Unit.Cm(0.429997980594635R))
        Me.txtNacionalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidade, "txtNacionalidade")
        '
        'txt_campovazio1
        '
        Me.txt_campovazio1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638542175292969R), Telerik.Reporting.Drawing.Unit.Cm(2.3847224712371826R))
        Me.txt_campovazio1.Name = "txt_campovazio1"
        Me.txt_campovazio1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.325060844421387R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio1, "txt_campovazio1")
        '
        'txt_campovazio2
        '
        Me.txt_campovazio2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638742446899414R), Telerik.Reporting.Drawing.Unit.Cm(2.8847224712371826R))
        Me.txt_campovazio2.Name = "txt_campovazio2"
        Me.txt_campovazio2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.325060844421387R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio2.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio2, "txt_campovazio2")
        '
        'txt_campovazio6
        '
        Me.txt_campovazio6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638742446899414R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
        Me.txt_campovazio6.Name = "txt_campovazio6"
        Me.txt_campovazio6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.325060844421387R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio6, "txt_campovazio6")
        '
        'txt_campovazio7
        '
        Me.txt_campovazio7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.638742446899414R), Telerik.Reporting.Drawing.Unit.Cm(4.200201034545898R))
        Me.txt_campovazio7.Name = "txt_campovazio7"
        Me.txt_campovazio7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.325060844421387R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio7.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio7, "txt_campovazio7")
        '
        'txt_NBeneficiario
        '
        Me.txt_NBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.01441664807498455R), Telerik.Reporting.Drawing.Unit.Cm(22.200000762939453R))
        Me.txt_NBeneficiario.Name = "txt_NBeneficiario"
        Me.txt_NBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1855828762054443R), Telerik.Reporting.Drawing.Unit.Cm(0.40000250935554504R))
        Me.txt_NBeneficiario.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_NBeneficiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_NBeneficiario.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_NBeneficiario.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_NBeneficiario.Style.Color = System.Drawing.Color.Navy
        Me.txt_NBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NBeneficiario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_NBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NBeneficiario, "txt_NBeneficiario")
        '
        'txt_NID
        '
        Me.txt_NID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.01441664807498455R), Telerik.Reporting.Drawing.Unit.Cm(22.799999237060547R))
        Me.txt_NID.Name = "txt_NID"
        Me.txt_NID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.502192497253418R), Telerik.Reporting.Drawing.Unit.Cm(0.40000250935554504R))
        Me.txt_NID.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_NID.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_NID.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
    End Sub

End Class
End Namespace
