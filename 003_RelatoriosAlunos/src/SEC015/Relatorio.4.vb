Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart13()
        '
        'TextBox157
        '
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox157.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox157.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "FI"
        '
        'TextBox160
        '
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox160.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox160.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.Color = System.Drawing.Color.Navy
        Me.TextBox160.Style.Font.Name = "Arial"
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox160.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox160.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "CF"
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox161.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox161.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.Color = System.Drawing.Color.Navy
        Me.TextBox161.Style.Font.Name = "Arial"
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox161.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox161.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "CI"
        '
        'TextBox165
        '
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox165.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox165.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.Color = System.Drawing.Color.Navy
        Me.TextBox165.Style.Font.Name = "Arial"
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox165.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox165.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "AV"
        '
        'TextBox167
        '
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox167.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox167.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox167.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.Color = System.Drawing.Color.Navy
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "= Fields.Disc22"
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox169.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.Color = System.Drawing.Color.Navy
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.TipoFormacao22"
        '
        'TextBox172
        '
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox172.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox172.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox172.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.Color = System.Drawing.Color.Navy
        Me.TextBox172.Style.Font.Name = "Arial"
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox172.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox172.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "FJ"
        '
        'TextBox173
        '
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox173.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox173.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox173.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.Color = System.Drawing.Color.Navy
        Me.TextBox173.Style.Font.Name = "Arial"
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox173.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox173.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "FI"
        '
        'TextBox177
        '
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox177.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox177.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.Color = System.Drawing.Color.Navy
        Me.TextBox177.Style.Font.Name = "Arial"
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox177.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox177.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "CF"
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox179.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox179.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.Color = System.Drawing.Color.Navy
        Me.TextBox179.Style.Font.Name = "Arial"
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox179.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox179.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "CI"
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Name = "Arial"
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox181.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox181.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "AV"
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox184.Style.Color = System.Drawing.Color.Navy
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "= Fields.Disc23"
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Color = System.Drawing.Color.Navy
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "= Fields.TipoFormacao23"
        '
        'TextBox189
        '
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox189.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox189.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox189.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.Color = System.Drawing.Color.Navy
        Me.TextBox189.Style.Font.Name = "Arial"
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox189.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox189.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "FJ"
        '
        'TextBox191
        '
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox191.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox191.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox191.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.Color = System.Drawing.Color.Navy
        Me.TextBox191.Style.Font.Name = "Arial"
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox191.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox191.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "FI"
        '
        'TextBox193
        '
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox193.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox193.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.Color = System.Drawing.Color.Navy
        Me.TextBox193.Style.Font.Name = "Arial"
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox193.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox193.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "CF"
        '
        'TextBox196
        '
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox196.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox196.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox196.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox196.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.Color = System.Drawing.Color.Navy
        Me.TextBox196.Style.Font.Name = "Arial"
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox196.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox196.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "CI"
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox197.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox197.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox197.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox197.Style.Color = System.Drawing.Color.Navy
        Me.TextBox197.Style.Font.Name = "Arial"
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox197.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox197.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "AV"
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox201.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox201.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox201.Style.Color = System.Drawing.Color.Navy
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.Value = "= Fields.Disc24"
        '
        'TextBox203
        '
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox203.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox203.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.Color = System.Drawing.Color.Navy
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "= Fields.TipoFormacao24"
        '
        'TextBox205
        '
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox205.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox205.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox205.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox205.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox205.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox205.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.Color = System.Drawing.Color.Navy
        Me.TextBox205.Style.Font.Name = "Arial"
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox205.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox205.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.Value = "FJ"
        '
        'TextBox208
        '
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox208.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox208.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox208.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.Color = System.Drawing.Color.Navy
        Me.TextBox208.Style.Font.Name = "Arial"
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox208.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "FI"
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox209.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox209.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox209.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox209.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.Color = System.Drawing.Color.Navy
        Me.TextBox209.Style.Font.Name = "Arial"
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox209.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "CF"
        '
        'TextBox213
        '
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox213.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox213.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox213.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox213.Style.Color = System.Drawing.Color.Navy
        Me.TextBox213.Style.Font.Name = "Arial"
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox213.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox213.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "CI"
        '
        'TextBox215
        '
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox215.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox215.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox215.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.Color = System.Drawing.Color.Navy
        Me.TextBox215.Style.Font.Name = "Arial"
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox215.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox215.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "AV"
        '
        'TextBox217
        '
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox217.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox217.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox217.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox217.Style.Color = System.Drawing.Color.Navy
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = "= Fields.Disc25"
        '
        'TextBox220
        '
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox220.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox220.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox220.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox220.Style.Color = System.Drawing.Color.Navy
        Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox220.Value = "= Fields.TipoFormacao25"
        '
        'TextBox221
        '
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox221.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox221.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox221.Style.Color = System.Drawing.Color.Navy
        Me.TextBox221.Style.Font.Name = "Arial"
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox221.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox221.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "FJ"
        '
        'TextBox225
        '
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox225.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox225.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox225.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox225.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox225.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox225.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.Color = System.Drawing.Color.Navy
        Me.TextBox225.Style.Font.Name = "Arial"
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox225.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox225.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "FI"
        '
        'TextBox227
        '
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox227.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox227.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox227.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox227.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox227.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox227.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox227.Style.Color = System.Drawing.Color.Navy
        Me.TextBox227.Style.Font.Name = "Arial"
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox227.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox227.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.Value = "CF"
        '
        'TextBox229
        '
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox229.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox229.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox229.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox229.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.Color = System.Drawing.Color.Navy
        Me.TextBox229.Style.Font.Name = "Arial"
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox229.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox229.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "CI"
        '
        'TextBox232
        '
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox232.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox232.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox232.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox232.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox232.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.Color = System.Drawing.Color.Navy
        Me.TextBox232.Style.Font.Name = "Arial"
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox232.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox232.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "AV"
        '
        'TextBox233
        '
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox233.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox233.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox233.Style.BorderColor.Default = System.Drawing.Color.White
    End Sub
End Class
End Namespace
