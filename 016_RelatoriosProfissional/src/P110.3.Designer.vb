Partial Class P110
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        Dim FormattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox281
        '
        Me.TextBox281.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox281.Style.Color = System.Drawing.Color.Navy
        Me.TextBox281.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox281.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox281.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox281.Value = "Obs"
        '
        'Panel19
        '
        Me.Panel19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox282, Me.TextBox283, Me.TextBox284})
        Me.Panel19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        '
        'TextBox282
        '
        Me.TextBox282.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox282.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox282.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox282.Style.Color = System.Drawing.Color.Navy
        Me.TextBox282.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "FCT"
        '
        'TextBox283
        '
        Me.TextBox283.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox283.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9997996091842651R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox283.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox283.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox283.Style.Color = System.Drawing.Color.Navy
        Me.TextBox283.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "CF"
        '
        'TextBox284
        '
        Me.TextBox284.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox284.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0002003908157349R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9997996091842651R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox284.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox284.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox284.Style.Color = System.Drawing.Color.Navy
        Me.TextBox284.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "Obs"
        '
        'Panel20
        '
        Me.Panel20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox285, Me.TextBox286, Me.TextBox287})
        Me.Panel20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.00141143798828R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0014050006866455R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'TextBox285
        '
        Me.TextBox285.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox285.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0014050006866455R), Telerik.Reporting.Drawing.Unit.Cm(1.0001999139785767R))
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox285.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox285.Style.Color = System.Drawing.Color.Navy
        Me.TextBox285.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "PROVA DE APTIDÃO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROFISSIONAL"
        '
        'TextBox286
        '
        Me.TextBox286.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox286.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0001999139785767R))
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9997996091842651R), Telerik.Reporting.Drawing.Unit.Cm(0.49980008602142334R))
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox286.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox286.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "CF"
        '
        'TextBox287
        '
        Me.TextBox287.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox287.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0014050006866455R), Telerik.Reporting.Drawing.Unit.Cm(1.0001999139785767R))
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox287.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox287.Style.Color = System.Drawing.Color.Navy
        Me.TextBox287.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "Obs"
        '
        'TextBox288
        '
        Me.TextBox288.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox288.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.00281524658203R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999977946281433R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox288.Style.Color = System.Drawing.Color.Navy
        Me.TextBox288.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "CFC"
        '
        'TextBox289
        '
        Me.TextBox289.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox289.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(39.01762771606445R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9823710918426514R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox289.Style.Color = System.Drawing.Color.Navy
        Me.TextBox289.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.Value = "SITUAÇÃO FINAL"
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.534862995147705R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.8469460010528564R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.99980163574219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.32361099123954773R), Telerik.Reporting.Drawing.Unit.Cm(-9.462237215984715E-09R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.079862594604492R), Telerik.Reporting.Drawing.Unit.Cm(0.3523632287979126R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.079862594604492R), Telerik.Reporting.Drawing.Unit.Cm(0.3523632287979126R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.254236221313477R), Telerik.Reporting.Drawing.Unit.Cm(0.3523632287979126R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.11715316772461R), Telerik.Reporting.Drawing.Unit.Cm(0.3523632287979126R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.323612213134766R), Telerik.Reporting.Drawing.Unit.Cm(2.638912803831772E-07R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox40
        '
        Me.TextBox40.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox40.CanGrow = False
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3554883003234863R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(41R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.TextBox40.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox40.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Value = " "
        '
        'TextBox3
        '
        Me.TextBox3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1702795028686523R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(41R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Green
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Value = " "
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.TextBox42, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox34, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox196})
        Me.detail.Name = "detail"
        '
        'TextBox36
        '
        FormattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule29.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule29})
        Me.TextBox36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "=Fields.Numero"
        '
        'TextBox42
        '
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule30.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule30})
        Me.TextBox42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.300000190734863R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=Fields.Nome"
        '
        'TextBox146
        '
        FormattingRule31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule31.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox146.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule31})
        Me.TextBox146.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "=Fields.CF1"
        '
        'TextBox147
        '
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule32.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox147.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule32})
        Me.TextBox147.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.StyleName = ""
        Me.TextBox147.Value = "=Fields.Faltas1"
        '
        'TextBox148
        '
        FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule33.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox148.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule33})
        Me.TextBox148.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        Me.TextBox148.Value = "=Fields.Obs1"
        '
        'TextBox149
        '
        FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule34.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox149.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34})
        Me.TextBox149.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "=Fields.CF2"
        '
        'TextBox150
        '
        FormattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule35.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox150.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule35})
        Me.TextBox150.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.StyleName = ""
        Me.TextBox150.Value = "=Fields.Faltas2"
        '
        'TextBox151
        '
        FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule36.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox151.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule36})
        Me.TextBox151.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.StyleName = ""
        Me.TextBox151.Value = "=Fields.Obs2"
        '
        'TextBox152
        '
        FormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule37.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox152.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule37})
        Me.TextBox152.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.StyleName = ""
        Me.TextBox152.Value = "=Fields.CF3"
        '
        'TextBox153
        '
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule38.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox153.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule38})
        Me.TextBox153.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox153.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = "=Fields.Faltas3"
        '
        'TextBox154
        '
        FormattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule39.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox154.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule39})
        Me.TextBox154.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.StyleName = ""
        Me.TextBox154.Value = "=Fields.Obs3"
        '
        'TextBox155
        '
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule40.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox155.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule40})
        Me.TextBox155.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504338R))
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.StyleName = ""
        Me.TextBox155.Value = "=Fields.CF4"
        '
        'TextBox156
        '
        FormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule41.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox156.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule41})
        Me.TextBox156.Docking = Telerik.Reporting.DockingStyle.Left
    End Sub
End Class
