Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.RelatorioEB135_RFP
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()


        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7999989986419678R), Unit.Cm(0.41055455803871155R))
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.Font.Size = Unit.Point(8R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "= Fields.DistribAvaliacoesPAluno_D4"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(1.599999189376831R), Unit.Cm(0R))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.8076096773147583R), Unit.Cm(0.41055455803871155R))
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Font.Size = Unit.Point(8R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "= Fields.DistribAvaliacoesPAluno_D3"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.8014771938323975R), Unit.Cm(0R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.798321545124054R), Unit.Cm(0.41055455803871155R))
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.Font.Size = Unit.Point(8R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "= Fields.DistribAvaliacoesPAluno_D2"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7999994158744812R), Unit.Cm(0.41055455803871155R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.Font.Size = Unit.Point(8R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "= Fields.DistribAvaliacoesPAluno_D1"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(4.800598621368408R), Unit.Cm(0R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.Font.Size = Unit.Point(8R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "= Fields.DistribAvaliacoesPAluno_D7"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(5.599996566772461R), Unit.Cm(0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.Font.Size = Unit.Point(8R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "= Fields.DistribAvaliacoesPAluno_D8"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(6.399595260620117R), Unit.Cm(0R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.Font.Size = Unit.Point(8R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "= Fields.DistribAvaliacoesPAluno_D9"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(7.199193954467773R), Unit.Cm(0R))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox153.Style.Font.Size = Unit.Point(8R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "= Fields.DistribAvaliacoesPAluno_D10"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(8.00059700012207R), Unit.Cm(0R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.Font.Size = Unit.Point(8R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = "= Fields.DistribAvaliacoesPAluno_D11"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(8.800594329833984R), Unit.Cm(0R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.Font.Size = Unit.Point(8R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "= Fields.DistribAvaliacoesPAluno_D12"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(9.599993705749512R), Unit.Cm(0R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.Font.Size = Unit.Point(8R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "= Fields.DistribAvaliacoesPAluno_D13"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(10.400593757629395R), Unit.Cm(0R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.Font.Size = Unit.Point(8R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "= Fields.DistribAvaliacoesPAluno_D14"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(11.200592994689941R), Unit.Cm(0R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.Font.Size = Unit.Point(8R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "= Fields.DistribAvaliacoesPAluno_D15"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(11.999992370605469R), Unit.Cm(0R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.Font.Size = Unit.Point(8R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "= Fields.DistribAvaliacoesPAluno_D16"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(12.800592422485352R), Unit.Cm(0R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.Font.Size = Unit.Point(8R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "= Fields.DistribAvaliacoesPAluno_D17"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(13.599991798400879R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.Font.Size = Unit.Point(8R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "=Fields.DistribAvaliacoesPAluno_DMedia"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(8.589787483215332R), Unit.Cm(0.00010119967919308692R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.Font.Size = Unit.Point(8R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "= Fields.DistribAvaliacoesPAluno_MT8"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(9.389386177062988R), Unit.Cm(0R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.Font.Size = Unit.Point(8R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "= Fields.DistribAvaliacoesPAluno_MT9"
        '
        'Panel11
        '
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox149, Me.TextBox148, Me.TextBox145, Me.TextBox142, Me.TextBox139, Me.TextBox136, Me.TextBox133, Me.TextBox130, Me.TextBox127, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(2.98979115486145R), Unit.Cm(0.5190945863723755R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(14.399989128112793R), Unit.Cm(0.41055455803871155R))
        '
        'TextBox149
        '
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(6.403016567230225R), Unit.Cm(0R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.Font.Size = Unit.Point(8R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "= Fields.DistribAvaliacoesPAluno_MA9"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(5.602075576782227R), Unit.Cm(0R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.Font.Size = Unit.Point(8R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = "= Fields.DistribAvaliacoesPAluno_MA8"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(4.800754547119141R), Unit.Cm(0R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7986401319503784R), Unit.Cm(0.41055455803871155R))
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.Font.Size = Unit.Point(8R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.Value = "= Fields.DistribAvaliacoesPAluno_MA7"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(4.001156806945801R), Unit.Cm(0R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.Font.Size = Unit.Point(8R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.Value = "= Fields.DistribAvaliacoesPAluno_MA6"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(3.2015583515167236R), Unit.Cm(0R))
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.Font.Size = Unit.Point(8R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.Value = "= Fields.DistribAvaliacoesPAluno_MA5"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(2.407808303833008R), Unit.Cm(0R))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7921878099441528R), Unit.Cm(0.41055455803871155R))
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.Font.Size = Unit.Point(8R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "= Fields.DistribAvaliacoesPAluno_MA4"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(1.6003997325897217R), Unit.Cm(0R))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7999994158744812R), Unit.Cm(0.41055455803871155R))
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.Font.Size = Unit.Point(8R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "= Fields.DistribAvaliacoesPAluno_MA3"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.8002995848655701R), Unit.Cm(0R))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7996988892555237R), Unit.Cm(0.41055455803871155R))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.Font.Size = Unit.Point(8R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "= Fields.DistribAvaliacoesPAluno_MA2"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(0R))
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7999994158744812R), Unit.Cm(0.41055455803871155R))
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.Font.Size = Unit.Point(8R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "= Fields.DistribAvaliacoesPAluno_MA1"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(7.202614784240723R), Unit.Cm(0R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7967789769172668R), Unit.Cm(0.41055455803871155R))
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox162.Style.Font.Size = Unit.Point(8R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "= Fields.DistribAvaliacoesPAluno_MA10"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(8.00059700012207R), Unit.Cm(0.00009904649050440639R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.Font.Size = Unit.Point(8R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "= Fields.DistribAvaliacoesPAluno_MA11"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(8.80019474029541R), Unit.Cm(0R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.Font.Size = Unit.Point(8R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Fields.DistribAvaliacoesPAluno_MA12"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(9.59979248046875R), Unit.Cm(0R))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.Font.Size = Unit.Point(8R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "= Fields.DistribAvaliacoesPAluno_MA13"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(10.400593757629395R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.Font.Size = Unit.Point(8R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "= Fields.DistribAvaliacoesPAluno_MA14"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(11.200592994689941R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.Font.Size = Unit.Point(8R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "= Fields.DistribAvaliacoesPAluno_MA15"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(12.000593185424805R), Unit.Cm(0R))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.Font.Size = Unit.Point(8R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "= Fields.DistribAvaliacoesPAluno_MA16"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(12.800592422485352R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993966937065125R), Unit.Cm(0.41055455803871155R))
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.Font.Size = Unit.Point(8R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.DistribAvaliacoesPAluno_MA17"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(13.600190162658691R), Unit.Cm(0R))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7974668741226196R), Unit.Cm(0.41055455803871155R))
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.Font.Size = Unit.Point(8R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "=Fields.DistribAvaliacoesPAluno_MAMedia"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(10.190387725830078R), Unit.Cm(0R))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox171.Style.Font.Size = Unit.Point(8R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "= Fields.DistribAvaliacoesPAluno_MT10"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(10.990387916564941R), Unit.Cm(0R))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.Font.Size = Unit.Point(8R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "= Fields.DistribAvaliacoesPAluno_MT11"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(11.790387153625488R), Unit.Cm(0R))
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.Font.Size = Unit.Point(8R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "= Fields.DistribAvaliacoesPAluno_MT12"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(12.59999942779541R), Unit.Cm(0R))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox174.Style.Font.Size = Unit.Point(8R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "= Fields.DistribAvaliacoesPAluno_MT13"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(13.39959716796875R), Unit.Cm(0R))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.Font.Size = Unit.Point(8R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "= Fields.DistribAvaliacoesPAluno_MT14"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(14.199197769165039R), Unit.Cm(0R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.7993983030319214R), Unit.Cm(0.41055455803871155R))
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.Font.Size = Unit.Point(8R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "= Fields.DistribAvaliacoesPAluno_MT15"
    End Sub

End Class
End Namespace
