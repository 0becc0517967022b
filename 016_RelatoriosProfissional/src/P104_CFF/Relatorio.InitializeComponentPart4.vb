Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace P104_CFF
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        
        Me.TextBox114.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "CT"
        Me.TextBox115.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right)  _
                    Or Telerik.Reporting.AnchoringStyles.Left)
        Me.TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.2463340759277R), Telerik.Reporting.Drawing.Unit.Cm(1.11017549037933R))
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.99602222442627R), Telerik.Reporting.Drawing.Unit.Cm(0.390023767948151R))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Color = System.Drawing.Color.Black
        Me.TextBox115.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "= Fields.Tempos10"
        Me.TextBox116.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right)  _
                    Or Telerik.Reporting.AnchoringStyles.Left)
        Me.TextBox116.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.2465305328369R), Telerik.Reporting.Drawing.Unit.Cm(0.70666009187698R))
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.99599170684814R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.Color = System.Drawing.Color.Black
        Me.TextBox116.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "= Fields.Dias10"
        Me.TextBox117.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right)  _
                    Or Telerik.Reporting.AnchoringStyles.Left)
        Me.TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.5463237762451R), Telerik.Reporting.Drawing.Unit.Cm(0.706655800342559R))
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.97096729278564R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.Color = System.Drawing.Color.Gray
        Me.TextBox117.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "D"
        Me.TextBox118.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right)  _
                    Or Telerik.Reporting.AnchoringStyles.Left)
        Me.TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.5463314056396R), Telerik.Reporting.Drawing.Unit.Cm(1.10685527324676R))
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.97093677520752R), Telerik.Reporting.Drawing.Unit.Cm(0.39334398508071899R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Color = System.Drawing.Color.Gray
        Me.TextBox118.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "T"
        Me.txtMes10.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left)  _
                    Or Telerik.Reporting.AnchoringStyles.Right)
        Me.txtMes10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.5463314056396R), Telerik.Reporting.Drawing.Unit.Cm(1.5070505142211914R))
        Me.txtMes10.Name = "txtMes10"
        Me.txtMes10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.9999589920044R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
        Me.txtMes10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMes10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMes10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMes10.Style.Color = System.Drawing.Color.Navy
        Me.txtMes10.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtMes10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMes10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMes10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMes10.Value = ""
        Me.TextBox108.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right)  _
                    Or Telerik.Reporting.AnchoringStyles.Left)
        Me.TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.84632110595703R), Telerik.Reporting.Drawing.Unit.Cm(1.10685968399048R))
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.99809741973877R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Color = System.Drawing.Color.Black
        Me.TextBox108.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "= Fields.Tempos9"
        Me.TextBox121.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right)  _
                    Or Telerik.Reporting.AnchoringStyles.Left)
        Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.5463314056396R), Telerik.Reporting.Drawing.Unit.Cm(1.91390228271484R))
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.99806690216064R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox121.Style.Color = System.Drawing.Color.Navy
        Me.TextBox121.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "CT"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.39999967813491821R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.700000286102295R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699901580810547R), Telerik.Reporting.Drawing.Unit.Cm(0.49999976158142089R))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0120835304260254R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699899673461914R), Telerik.Reporting.Drawing.Unit.Cm(0.49999976158142089R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.34708333015441895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3470830917358R), Telerik.Reporting.Drawing.Unit.Cm(0.37479200959205627R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3470830917358R), Telerik.Reporting.Drawing.Unit.Cm(0.37479200959205627R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5479173660278R), Telerik.Reporting.Drawing.Unit.Cm(0.37479200959205627R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3843765258789R), Telerik.Reporting.Drawing.Unit.Cm(0.37479200959205627R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.4470825195313R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19692882895469666R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.TextBox40, Me.TextBox42, Me.TextBox71, Me.TextBox73, Me.TextBox75, Me.TextBox77, Me.TextBox79, Me.TextBox81, Me.TextBox83, Me.TextBox85, Me.TextBox87, Me.TextBox139, Me.TextBox140, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00017602284788154066R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.03861141204834R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox36.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "=Fields.Aluno"
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.03861045837402R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9077084064483643R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox40.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "=Fields.Observacoes"
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.94631958007813R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox42.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=Fields.CT1"
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule16.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6467189788818R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox71.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "=FIelds.PS1"
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3469200134277R), Telerik.Reporting.Drawing.Unit.Cm(0.000190556835150346R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox73.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.StyleName = ""
        Me.TextBox73.Value = "=Fields.CT2"
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule18.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox75.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0471200942993R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox75.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox75.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = "=FIelds.PS2"
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox77.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7473211288452R), Telerik.Reporting.Drawing.Unit.Cm(0.00019916957535315305R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox77.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.StyleName = ""
        Me.TextBox77.Value = "=Fields.CT3"
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox79.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.4475212097168R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox79.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox79.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.StyleName = ""
        Me.TextBox79.Value = "=FIelds.PS3"
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox81.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.1477222442627R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.StyleName = ""
        Me.TextBox81.Value = "=Fields.CT4"
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule22.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox83.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22})
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.847922325134277R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox83.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.StyleName = ""
        Me.TextBox83.Value = "=FIelds.PS4"
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox85.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23})
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5481233596802R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        Me.TextBox85.Value = "=Fields.CT5"
        formattingRule24.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule24.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox87.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule24})
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2483234405518R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox87.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.StyleName = ""
        Me.TextBox87.Value = "=FIelds.PS5"
        formattingRule25.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule25.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox139.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule25})
        Me.TextBox139.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.948524475097656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox139.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.StyleName = ""
        Me.TextBox139.Value = "=Fields.CT6"
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule26.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox140.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26})
        Me.TextBox140.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.6487255096436R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox140.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = "=FIelds.PS6"
        formattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule27.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox141.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule27})
        Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.3489227294922R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox141.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.StyleName = ""
        Me.TextBox141.Value = "=Fields.CT7"
        formattingRule28.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule28.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox142.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule28})
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.0491218566895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        
    End Sub
End Class
End Namespace
