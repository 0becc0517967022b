Namespace Relatorios.Alunos.A01_PautaProposta
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        '
        'TextBox154
        '
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = "= Fields.Disc8"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "FJ"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox30.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "FI"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox39.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox39.Style.Color = System.Drawing.Color.Navy
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "CF"
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox161.Style.Color = System.Drawing.Color.Navy
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "= Fields.Disc9"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox22.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox22.Style.Color = System.Drawing.Color.Navy
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "FJ"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox31.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "FI"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox40.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox40.Style.Color = System.Drawing.Color.Navy
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "CF"
        '
        'TextBox168
        '
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox168.Style.Color = System.Drawing.Color.Navy
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "= Fields.Disc10"
        '
        'TextBox112
        '
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1322917938232422R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox112.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox112.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox112.Style.Color = System.Drawing.Color.Navy
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "Averbamentos"
        '
        'TextBox171
        '
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0529167652130127R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox171.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox171.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox171.Style.Color = System.Drawing.Color.Navy
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox91.Style.Color = System.Drawing.Color.Gray
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "Alunos - {Count(Fields.Nome)}       AM - Anulou Matricula; TR - Transf" & _
    "erido; EF - Excluído por Faltas"
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999958276748657R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox123.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox123.Style.Color = System.Drawing.Color.Navy
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "Nº Matric."
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0000014305114746R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox124.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox124.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox124.Style.Color = System.Drawing.Color.Navy
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "NOME"
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox125.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox125.Style.Color = System.Drawing.Color.Navy
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "FJ"
        '
        'TextBox127
        '
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox127.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox127.Style.Color = System.Drawing.Color.Navy
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "FI"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox128.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "CF"
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox129.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox129.Style.Color = System.Drawing.Color.Navy
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "= Fields.Disc11"
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox130.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox130.Style.Color = System.Drawing.Color.Navy
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "FJ"
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox131.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox131.Style.Color = System.Drawing.Color.Navy
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "FI"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox132.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "CF"
        '
        'TextBox134
        '
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "= Fields.Disc12"
        '
        'TextBox135
        '
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox135.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox135.Style.Color = System.Drawing.Color.Navy
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "FJ"
        '
        'TextBox136
        '
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox136.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox136.Style.Color = System.Drawing.Color.Navy
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "FI"
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox137.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox137.Style.Color = System.Drawing.Color.Navy
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "CF"
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox138.Style.Color = System.Drawing.Color.Navy
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = "= Fields.Disc13"
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox139.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox139.Style.Color = System.Drawing.Color.Navy
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.Value = "FJ"
        '
        'TextBox141
        '
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox141.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox141.Style.Color = System.Drawing.Color.Navy
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.Value = "FI"
        '
        'TextBox142
        '
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox142.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox142.Style.Color = System.Drawing.Color.Navy
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.Value = "CF"
        '
        'TextBox143
        '
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox143.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox143.Style.Color = System.Drawing.Color.Navy
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = "= Fields.Disc14"
        '
        'TextBox144
        '
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox144.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox144.Style.Color = System.Drawing.Color.Navy
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = "FJ"
        '
        'TextBox145
        '
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox145.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox145.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox145.Style.Color = System.Drawing.Color.Navy
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.Value = "FI"
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox146.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox146.Style.Color = System.Drawing.Color.Navy
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "CF"
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.Color = System.Drawing.Color.Navy
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = "= Fields.Disc15"
        '
        'TextBox149
        '
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox149.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox149.Style.Color = System.Drawing.Color.Navy
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "FJ"
        '
        'TextBox150
        '
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox150.Style.Color = System.Drawing.Color.Navy
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "FI"
        '
        'TextBox151
        '
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox151.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox151.Style.Color = System.Drawing.Color.Navy
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "CF"
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.Color = System.Drawing.Color.Navy
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "= Fields.Disc16"
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox153.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox153.Style.Color = System.Drawing.Color.Navy
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "FJ"
        '
        'TextBox155
        '
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox155.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox155.Style.Color = System.Drawing.Color.Navy
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "FI"
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox156.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox156.Style.Color = System.Drawing.Color.Navy
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "CF"
        '
        'TextBox157
        '
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox157.Style.Color = System.Drawing.Color.Navy
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "= Fields.Disc17"
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500000119209289R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox158.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox158.Style.Color = System.Drawing.Color.Navy
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "FJ"
        '
        'TextBox159
        '
        Me.TextBox159.Name = "TextBox159"
    End Sub
End Class
End Namespace
