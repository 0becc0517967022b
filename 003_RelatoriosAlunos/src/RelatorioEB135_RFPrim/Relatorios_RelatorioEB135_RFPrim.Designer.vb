Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart9()
        Me.TextBox355.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9464935064315796R), Telerik.Reporting.Drawing.Unit.Cm(4.2471070289611816R))
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5100984573364258R), Telerik.Reporting.Drawing.Unit.Cm(0.40000140666961665R))
        Me.TextBox355.Style.Color = System.Drawing.Color.Gray
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.Value = "= Fields.AlunosGenero"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox29, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.Panel19, Me.TextBox326, Me.TextBox327, Me.Panel21, Me.TextBox346, Me.TextBox347, Me.TextBox348, Me.TextBox349, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.TextBox354})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.010587692260742R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.5105557441711426R))
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.36874988675117493R), Telerik.Reporting.Drawing.Unit.Cm(9.9046490504406393E-05R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6208407878875732R), Telerik.Reporting.Drawing.Unit.Cm(0.4105542004108429R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox1.Style.Color = System.Drawing.Color.Gray
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "% Sucesso Turma"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.36874988675117493R), Telerik.Reporting.Drawing.Unit.Cm(0.5190940499305725R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6208407878875732R), Telerik.Reporting.Drawing.Unit.Cm(0.4105542004108429R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox5.Style.Color = System.Drawing.Color.Gray
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "% Sucesso Ano"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3687499463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.9999023079872131R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.620840311050415R), Telerik.Reporting.Drawing.Unit.Cm(0.4163828194141388R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox6.Style.Color = System.Drawing.Color.Gray
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Desvio"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.98979115486145R), Telerik.Reporting.Drawing.Unit.Cm(9.9046490504406393E-05R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999985814094543R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "=Fields.DistribAvaliacoesPAluno2_MT1"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7899909019470215R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.DistribAvaliacoesPAluno2_MT2"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.590190887451172R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "= Fields.DistribAvaliacoesPAluno2_MT3"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.390389919281006R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Fields.DistribAvaliacoesPAluno2_MT4"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1903910636901855R), Telerik.Reporting.Drawing.Unit.Cm(0.00010173797636525705R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Fields.DistribAvaliacoesPAluno2_MT5"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.989788055419922R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "= Fields.DistribAvaliacoesPAluno2_MT6"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.790389537811279R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "= Fields.DistribAvaliacoesPAluno2_MT7"
        '
        'Panel19
        '
        Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.TextBox313, Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox319, Me.TextBox320, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325})
        Me.Panel19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.989790439605713R), Telerik.Reporting.Drawing.Unit.Cm(1.0057309865951538R))
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.399991989135742R), Telerik.Reporting.Drawing.Unit.Cm(0.4105541706085205R))
        '
        'TextBox308
        '
        Me.TextBox308.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.001157283782959R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.798238217830658R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox308.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox308.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "= Fields.DistribAvaliacoesPAluno2_D6"
        '
        'TextBox309
        '
        Me.TextBox309.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.208008050918579R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7925915122032166R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox309.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox309.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox309.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox309.Value = "= Fields.DistribAvaliacoesPAluno2_D5"
        '
        'TextBox310
        '
        Me.TextBox310.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.407809019088745R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999989986419678R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox310.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox310.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox310.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox310.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox310.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox310.Value = "= Fields.DistribAvaliacoesPAluno2_D4"
        '
        'TextBox311
        '
        Me.TextBox311.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.599999189376831R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8076096773147583R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox311.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox311.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox311.Value = "= Fields.DistribAvaliacoesPAluno2_D3"
        '
        'TextBox312
        '
        Me.TextBox312.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8014771938323975R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.798321545124054R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox312.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox312.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox312.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.Value = "= Fields.DistribAvaliacoesPAluno2_D2"
        '
        'TextBox313
        '
        Me.TextBox313.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox313.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox313.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox313.Value = "= Fields.DistribAvaliacoesPAluno2_D1"
        '
        'TextBox314
        '
        Me.TextBox314.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.800598621368408R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox314.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox314.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox314.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox314.Value = "= Fields.DistribAvaliacoesPAluno2_D7"
        '
        'TextBox315
        '
        Me.TextBox315.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.599996566772461R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox315.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox315.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox315.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox315.Value = "= Fields.DistribAvaliacoesPAluno2_D8"
        '
        'TextBox316
        '
        Me.TextBox316.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.399595260620117R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox316.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = "= Fields.DistribAvaliacoesPAluno2_D9"
        '
        'TextBox317
        '
        Me.TextBox317.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.199193954467773R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox317.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox317.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.Value = "= Fields.DistribAvaliacoesPAluno2_D10"
        '
        'TextBox318
        '
        Me.TextBox318.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.00059700012207R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox318.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox318.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox318.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox318.Value = "= Fields.DistribAvaliacoesPAluno2_D11"
        '
        'TextBox319
        '
        Me.TextBox319.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.800594329833984R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox319.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox319.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox319.Value = "= Fields.DistribAvaliacoesPAluno2_D12"
        '
        'TextBox320
        '
        Me.TextBox320.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.599993705749512R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox320.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.Value = "= Fields.DistribAvaliacoesPAluno2_D13"
        '
        'TextBox321
        '
        Me.TextBox321.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.400593757629395R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox321.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox321.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.Value = "= Fields.DistribAvaliacoesPAluno2_D14"
        '
        'TextBox322
        '
        Me.TextBox322.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200592994689941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox322.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox322.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox322.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.Value = "= Fields.DistribAvaliacoesPAluno2_D15"
        '
        'TextBox323
        '
        Me.TextBox323.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.999992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox323.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox323.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.Value = "= Fields.DistribAvaliacoesPAluno2_D16"
        '
        'TextBox324
        '
        Me.TextBox324.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800592422485352R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "= Fields.DistribAvaliacoesPAluno2_D17"
        '
        'TextBox325
        '
        Me.TextBox325.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.599991798400879R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox325.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox325.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "=Fields.DistribAvaliacoesPAluno2_DMedia"
        '
        'TextBox326
        '
        Me.TextBox326.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.589787483215332R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox326.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox326.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.Value = "= Fields.DistribAvaliacoesPAluno2_MT8"
        '
        'TextBox327
        '
        Me.TextBox327.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.389386177062988R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox327.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox327.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.Value = "= Fields.DistribAvaliacoesPAluno2_MT9"
        '
        'Panel21
        '
        Me.Panel21.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox328, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337, Me.TextBox338, Me.TextBox339, Me.TextBox340, Me.TextBox341, Me.TextBox342, Me.TextBox343, Me.TextBox344, Me.TextBox345})
        Me.Panel21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.98979115486145R), Telerik.Reporting.Drawing.Unit.Cm(0.5190945863723755R))
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.399989128112793R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        '
        'TextBox328
        '
        Me.TextBox328.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.403016567230225R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.Value = "= Fields.DistribAvaliacoesPAluno2_MA9"
        '
        'TextBox329
        '
        Me.TextBox329.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.602075576782227R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox329.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox329.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.Value = "= Fields.DistribAvaliacoesPAluno2_MA8"
        '
        'TextBox330
        '
        Me.TextBox330.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.800754547119141R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7986401319503784R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox330.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox330.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.Value = "= Fields.DistribAvaliacoesPAluno2_MA7"
        '
        'TextBox331
        '
        Me.TextBox331.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.001156806945801R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox331.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox331.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.Value = "= Fields.DistribAvaliacoesPAluno2_MA6"
        '
        'TextBox332
        '
        Me.TextBox332.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2015583515167236R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox332.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "= Fields.DistribAvaliacoesPAluno2_MA5"
        '
        'TextBox333
        '
        Me.TextBox333.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.407808303833008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7921878099441528R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox333.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox333.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.Value = "= Fields.DistribAvaliacoesPAluno2_MA4"
        '
        'TextBox334
        '
        Me.TextBox334.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6003997325897217R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox334.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox334.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox334.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.Value = "= Fields.DistribAvaliacoesPAluno2_MA3"
        '
        'TextBox335
        '
        Me.TextBox335.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8002995848655701R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7996988892555237R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox335.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox335.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.Value = "= Fields.DistribAvaliacoesPAluno2_MA2"
        '
        'TextBox336
        '
        Me.TextBox336.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox336.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    End Sub
End Class
End Namespace
