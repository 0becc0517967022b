Namespace Relatorios.Alunos.S003_Anual
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart11()

        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()

        '
        'TextBox120
        '

        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox120.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0789217948913574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox120.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.Font.Name = "Arial"
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = "=Fields.NMatricula"
        '
        'TextBox143
        '

        Me.TextBox143.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3389105796813965R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox143.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox143.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox143.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox143.Style.Font.Name = "Arial"
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = "=Fields.Nome"
        '
        'TextBox212
        '

        Me.TextBox212.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0978987216949463R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox212.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox212.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox212.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox212.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox212.Style.Font.Name = "Arial"
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox212.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "= Fields.Averbamentos"
        '
        'TextBox213
        '

        Me.TextBox213.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9588700532913208R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox213.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox213.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox213.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox213.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox213.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox213.Style.Font.Name = "Arial"
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox213.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox213.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "= Fields.NProcesso"
        '
        'TextBox83
        '

        Me.TextBox83.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox83.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox83.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.Color = System.Drawing.Color.Black
        Me.TextBox83.Style.Font.Name = "Arial"
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox83.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "= Fields.Disc1_Nota1"
        '
        'TextBox149
        '

        Me.TextBox149.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox149.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox149.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox149.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox149.Style.Color = System.Drawing.Color.Black
        Me.TextBox149.Style.Font.Name = "Arial"
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox149.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox149.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "= Fields.Disc1_Nota2"
        '
        'TextBox150
        '

        Me.TextBox150.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox150.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Color = System.Drawing.Color.Black
        Me.TextBox150.Style.Font.Name = "Arial"
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox150.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox150.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "= Fields.Disc1_Nota3"
        '
        'TextBox159
        '

        Me.TextBox159.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox159.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox159.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox159.Style.Color = System.Drawing.Color.Black
        Me.TextBox159.Style.Font.Name = "Arial"
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox159.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox159.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "= Fields.Disc1_Nota4"
        '
        'TextBox169
        '

        Me.TextBox169.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox169.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.Color = System.Drawing.Color.Black
        Me.TextBox169.Style.Font.Name = "Arial"
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox169.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.Disc1_CIF"
        '
        'TextBox160
        '

        Me.TextBox160.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox160.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox160.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox160.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox160.Style.Color = System.Drawing.Color.Black
        Me.TextBox160.Style.Font.Name = "Arial"
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox160.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox160.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "= Fields.Disc1_CF"
        '
        'TextBox170
        '

        Me.TextBox170.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox170.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox170.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox170.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox170.Style.Color = System.Drawing.Color.Black
        Me.TextBox170.Style.Font.Name = "Arial"
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox170.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox170.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "= Fields.Disc2_Nota1"
        '
        'TextBox171
        '

        Me.TextBox171.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox171.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox171.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.Color = System.Drawing.Color.Black
        Me.TextBox171.Style.Font.Name = "Arial"
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox171.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox171.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "= Fields.Disc2_Nota2"
        '
        'TextBox173
        '

        Me.TextBox173.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox173.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox173.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox173.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox173.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox173.Style.Color = System.Drawing.Color.Black
        Me.TextBox173.Style.Font.Name = "Arial"
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox173.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox173.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "= Fields.Disc2_Nota3"
        '
        'TextBox177
        '

        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox177.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox177.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox177.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox177.Style.Color = System.Drawing.Color.Black
        Me.TextBox177.Style.Font.Name = "Arial"
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox177.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox177.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= Fields.Disc2_Nota4"
        '
        'TextBox178
        '

        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox178.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox178.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox178.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox178.Style.Color = System.Drawing.Color.Black
        Me.TextBox178.Style.Font.Name = "Arial"
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox178.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox178.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Fields.Disc2_CIF"
        '
        'TextBox181
        '

        Me.TextBox181.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox181.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox181.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox181.Style.Color = System.Drawing.Color.Black
        Me.TextBox181.Style.Font.Name = "Arial"
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox181.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox181.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "= Fields.Disc2_CF"
        '
        'TextBox182
        '

        Me.TextBox182.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox182.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox182.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox182.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox182.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox182.Style.Color = System.Drawing.Color.Black
        Me.TextBox182.Style.Font.Name = "Arial"
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox182.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox182.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "= Fields.Disc3_Nota1"
        '
        'TextBox186
        '

        Me.TextBox186.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox186.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox186.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox186.Style.Color = System.Drawing.Color.Black
        Me.TextBox186.Style.Font.Name = "Arial"
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox186.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox186.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= Fields.Disc3_Nota2"
        '
        'TextBox187
        '

        Me.TextBox187.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox187.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox187.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Name = "Arial"
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox187.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox187.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "= Fields.Disc3_Nota3"
        '
        'TextBox188
        '

        Me.TextBox188.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox188.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox188.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox188.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox188.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Name = "Arial"
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox188.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "= Fields.Disc3_Nota4"
        '
        'TextBox193
        '

        Me.TextBox193.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox193.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox193.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox193.Style.Color = System.Drawing.Color.Black
        Me.TextBox193.Style.Font.Name = "Arial"
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox193.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox193.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "= Fields.Disc3_CIF"
        '
        'TextBox194
        '

        Me.TextBox194.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox194.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox194.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox194.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox194.Style.Color = System.Drawing.Color.Black
        Me.TextBox194.Style.Font.Name = "Arial"
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox194.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "= Fields.Disc3_CF"
        '
        'TextBox196
        '

        Me.TextBox196.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox196.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox196.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox196.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox196.Style.Color = System.Drawing.Color.Black
        Me.TextBox196.Style.Font.Name = "Arial"
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox196.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox196.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "= Fields.Disc4_Nota1"
        '
        'TextBox199
        '

        Me.TextBox199.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox199.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox199.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox199.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox199.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox199.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox199.Style.Color = System.Drawing.Color.Black
        Me.TextBox199.Style.Font.Name = "Arial"
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox199.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox199.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "= Fields.Disc4_Nota2"
        '
        'TextBox200
        '

        Me.TextBox200.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox200.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox200.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox200.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox200.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox200.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox200.Style.Color = System.Drawing.Color.Black
        Me.TextBox200.Style.Font.Name = "Arial"
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "= Fields.Disc4_Nota3"
        '
        'TextBox206
        '

        Me.TextBox206.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox206.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox206.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox206.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox206.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.Color = System.Drawing.Color.Black
        Me.TextBox206.Style.Font.Name = "Arial"
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox206.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "= Fields.Disc4_Nota4"
        '
        'TextBox207
        '

        Me.TextBox207.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox207.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox207.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox207.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox207.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox207.Style.Color = System.Drawing.Color.Black
        Me.TextBox207.Style.Font.Name = "Arial"
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox207.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox207.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "= Fields.Disc4_CIF"
        '
        'TextBox208
        '

        Me.TextBox208.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox208.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox208.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox208.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.Color = System.Drawing.Color.Black
        Me.TextBox208.Style.Font.Name = "Arial"
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox208.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "= Fields.Disc4_CF"
        '
        'TextBox209
        '

        Me.TextBox209.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox209.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox209.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Color = System.Drawing.Color.Black
        Me.TextBox209.Style.Font.Name = "Arial"
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox209.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "= Fields.Disc5_Nota1"
        '
        'TextBox210
        '

        Me.TextBox210.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox210.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox210.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.Color = System.Drawing.Color.Black
        Me.TextBox210.Style.Font.Name = "Arial"
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox210.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox210.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Value = "= Fields.Disc5_Nota2"
        '
        'TextBox211
        '

        Me.TextBox211.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox211.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox211.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox211.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox211.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox211.Style.Color = System.Drawing.Color.Black
        Me.TextBox211.Style.Font.Name = "Arial"
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox211.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "= Fields.Disc5_Nota3"
        '
        'TextBox214
        '

        Me.TextBox214.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox214.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox214.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox214.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox214.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox214.Style.Color = System.Drawing.Color.Black
        Me.TextBox214.Style.Font.Name = "Arial"
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox214.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox214.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "= Fields.Disc5_Nota4"
        '
        'TextBox215
        '

        Me.TextBox215.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox215.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox215.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox215.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox215.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox215.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox215.Style.Color = System.Drawing.Color.Black
        Me.TextBox215.Style.Font.Name = "Arial"
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox215.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox215.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "= Fields.Disc5_CIF"
        '
        'TextBox216
        '

        Me.TextBox216.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox216.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox216.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox216.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox216.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox216.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox216.Style.Color = System.Drawing.Color.Black
        Me.TextBox216.Style.Font.Name = "Arial"
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox216.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox216.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "= Fields.Disc5_CF"
        '
        'TextBox217
        '

        Me.TextBox217.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox217.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox217.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox217.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox217.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox217.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox217.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox217.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.Style.Color = System.Drawing.Color.Black
        Me.TextBox217.Style.Font.Name = "Arial"
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = "= Fields.Disc6_Nota1"
        '
        'TextBox218
        '

        Me.TextBox218.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox218.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox218.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox218.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox218.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox218.Style.Color = System.Drawing.Color.Black
        Me.TextBox218.Style.Font.Name = "Arial"
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox218.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.Value = "= Fields.Disc6_Nota2"
        '
        'TextBox219
        '

        Me.TextBox219.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox219.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox219.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox219.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox219.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox219.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox219.Style.Color = System.Drawing.Color.Black
        Me.TextBox219.Style.Font.Name = "Arial"
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox219.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.Value = "= Fields.Disc6_Nota3"
        '
        'TextBox220
        '

        Me.TextBox220.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox220.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox220.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox220.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox220.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox220.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox220.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox220.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox220.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox220.Style.Color = System.Drawing.Color.Black
        Me.TextBox220.Style.Font.Name = "Arial"
        Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox220.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox220.Value = "= Fields.Disc6_Nota4"
        '
        'TextBox221
        '

        Me.TextBox221.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44911563396453857R), Telerik.Reporting.Drawing.Unit.Cm(0.39999991655349731R))
        Me.TextBox221.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox221.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox221.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox221.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox221.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox221.Style.Color = System.Drawing.Color.Black
        Me.TextBox221.Style.Font.Name = "Arial"
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox221.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox221.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "= Fields.Disc6_CIF"
        '
        'TextBox223
        '

        Me.TextBox223.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox223.Name = "TextBox223"

    End Sub
End Class
End Namespace
