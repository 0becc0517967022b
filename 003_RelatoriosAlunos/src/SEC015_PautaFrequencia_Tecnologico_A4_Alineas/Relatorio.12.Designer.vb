Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart14()
        Dim FormattingRule65 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule66 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'FormattingRule65
        '
        FormattingRule65.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule65.Style.Color = System.Drawing.Color.Navy
        FormattingRule65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox560
        '
        Me.TextBox560.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99989980459213257R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox560.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox560.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox560.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.Color = System.Drawing.Color.Black
        Me.TextBox560.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox560.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox560.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox560.Value = "= Fields.NMatricula"
        '
        'FormattingRule66
        '
        FormattingRule66.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule66.Style.Color = System.Drawing.Color.Navy
        FormattingRule66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        FormattingRule66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox561
        '
        Me.TextBox561.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule66})
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.522086143493652R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox561.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox561.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox561.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.Color = System.Drawing.Color.Black
        Me.TextBox561.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox561.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox561.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox561.Value = "= Fields.Nome"
        '
        'TextBox562
        '
        Me.TextBox562.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox562.Name = "TextBox562"
        Me.TextBox562.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox562.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox562.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox562.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.Color = System.Drawing.Color.Black
        Me.TextBox562.Style.Font.Name = "Arial"
        Me.TextBox562.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox562.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox562.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox562.Value = "= Fields.FJ1"
        '
        'TextBox563
        '
        Me.TextBox563.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox563.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox563.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox563.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.Color = System.Drawing.Color.Black
        Me.TextBox563.Style.Font.Name = "Arial"
        Me.TextBox563.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox563.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox563.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox563.Value = "= Fields.FI1"
        '
        'TextBox564
        '
        Me.TextBox564.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox564.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox564.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox564.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox564.Style.Color = System.Drawing.Color.Black
        Me.TextBox564.Style.Font.Name = "Arial"
        Me.TextBox564.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox564.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox564.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox564.Value = "= Fields.CF1"
        '
        'TextBox565
        '
        Me.TextBox565.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox565.Name = "TextBox565"
        Me.TextBox565.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox565.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox565.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox565.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox565.Style.Color = System.Drawing.Color.Black
        Me.TextBox565.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox565.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox565.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox565.Value = "= Fields.NProcesso"
        '
        'TextBox566
        '
        Me.TextBox566.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox566.Name = "TextBox566"
        Me.TextBox566.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox566.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox566.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox566.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox566.Style.Color = System.Drawing.Color.Black
        Me.TextBox566.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox566.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox566.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox566.Value = "= Fields.Averbamentos"
        '
        'TextBox567
        '
        Me.TextBox567.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox567.Name = "TextBox567"
        Me.TextBox567.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox567.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox567.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox567.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox567.Style.Color = System.Drawing.Color.Black
        Me.TextBox567.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox567.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox567.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox567.Value = "= Fields.Pat"
        '
        'TextBox568
        '
        Me.TextBox568.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox568.Name = "TextBox568"
        Me.TextBox568.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox568.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox568.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox568.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox568.Style.Color = System.Drawing.Color.Black
        Me.TextBox568.Style.Font.Name = "Arial"
        Me.TextBox568.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox568.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox568.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox568.Value = "= Fields.AV7"
        '
        'TextBox569
        '
        Me.TextBox569.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox569.Name = "TextBox569"
        Me.TextBox569.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox569.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox569.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox569.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox569.Style.Color = System.Drawing.Color.Black
        Me.TextBox569.Style.Font.Name = "Arial"
        Me.TextBox569.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox569.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox569.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox569.Value = "= Fields.CI7"
        '
        'TextBox570
        '
        Me.TextBox570.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox570.Name = "TextBox570"
        Me.TextBox570.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox570.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox570.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox570.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox570.Style.Color = System.Drawing.Color.Black
        Me.TextBox570.Style.Font.Name = "Arial"
        Me.TextBox570.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox570.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox570.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox570.Value = "= Fields.CF7"
        '
        'TextBox571
        '
        Me.TextBox571.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox571.Name = "TextBox571"
        Me.TextBox571.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox571.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox571.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox571.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox571.Style.Color = System.Drawing.Color.Black
        Me.TextBox571.Style.Font.Name = "Arial"
        Me.TextBox571.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox571.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox571.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox571.Value = "= Fields.FI7"
        '
        'TextBox572
        '
        Me.TextBox572.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox572.Name = "TextBox572"
        Me.TextBox572.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox572.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox572.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox572.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox572.Style.Color = System.Drawing.Color.Black
        Me.TextBox572.Style.Font.Name = "Arial"
        Me.TextBox572.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox572.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox572.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox572.Value = "= Fields.FJ7"
        '
        'TextBox573
        '
        Me.TextBox573.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox573.Name = "TextBox573"
        Me.TextBox573.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox573.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox573.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox573.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox573.Style.Color = System.Drawing.Color.Black
        Me.TextBox573.Style.Font.Name = "Arial"
        Me.TextBox573.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox573.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox573.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox573.Value = "= Fields.AV6"
        '
        'TextBox574
        '
        Me.TextBox574.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox574.Name = "TextBox574"
        Me.TextBox574.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox574.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox574.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox574.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox574.Style.Color = System.Drawing.Color.Black
        Me.TextBox574.Style.Font.Name = "Arial"
        Me.TextBox574.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox574.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox574.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox574.Value = "= Fields.CI6"
        '
        'TextBox575
        '
        Me.TextBox575.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox575.Name = "TextBox575"
        Me.TextBox575.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox575.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox575.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox575.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox575.Style.Color = System.Drawing.Color.Black
        Me.TextBox575.Style.Font.Name = "Arial"
        Me.TextBox575.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox575.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox575.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox575.Value = "= Fields.CF6"
        '
        'TextBox576
        '
        Me.TextBox576.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox576.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox576.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox576.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox576.Style.Color = System.Drawing.Color.Black
        Me.TextBox576.Style.Font.Name = "Arial"
        Me.TextBox576.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox576.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox576.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox576.Value = "= Fields.FI6"
        '
        'TextBox577
        '
        Me.TextBox577.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox577.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox577.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox577.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox577.Style.Color = System.Drawing.Color.Black
        Me.TextBox577.Style.Font.Name = "Arial"
        Me.TextBox577.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox577.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox577.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox577.Value = "= Fields.FJ6"
        '
        'TextBox578
        '
        Me.TextBox578.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox578.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox578.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox578.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox578.Style.Color = System.Drawing.Color.Black
        Me.TextBox578.Style.Font.Name = "Arial"
        Me.TextBox578.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox578.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox578.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox578.Value = "= Fields.CI1"
        '
        'TextBox579
        '
        Me.TextBox579.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox579.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox579.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox579.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox579.Style.Color = System.Drawing.Color.Black
        Me.TextBox579.Style.Font.Name = "Arial"
        Me.TextBox579.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox579.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox579.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox579.Value = "= Fields.AV1"
        '
        'TextBox580
        '
        Me.TextBox580.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox580.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox580.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox580.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox580.Style.Color = System.Drawing.Color.Black
        Me.TextBox580.Style.Font.Name = "Arial"
        Me.TextBox580.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox580.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox580.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox580.Value = "= Fields.FJ2"
        '
        'TextBox581
        '
        Me.TextBox581.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox581.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox581.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox581.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox581.Style.Color = System.Drawing.Color.Black
        Me.TextBox581.Style.Font.Name = "Arial"
        Me.TextBox581.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox581.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox581.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox581.Value = "= Fields.FI2"
        '
        'TextBox582
        '
        Me.TextBox582.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox582.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox582.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox582.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox582.Style.Color = System.Drawing.Color.Black
        Me.TextBox582.Style.Font.Name = "Arial"
        Me.TextBox582.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox582.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox582.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox582.Value = "= Fields.CF2"
        '
        'TextBox583
        '
        Me.TextBox583.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox583.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox583.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox583.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox583.Style.Color = System.Drawing.Color.Black
        Me.TextBox583.Style.Font.Name = "Arial"
        Me.TextBox583.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox583.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox583.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox583.Value = "= Fields.CI2"
        '
        'TextBox584
        '
        Me.TextBox584.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox584.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox584.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox584.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox584.Style.Color = System.Drawing.Color.Black
        Me.TextBox584.Style.Font.Name = "Arial"
        Me.TextBox584.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox584.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox584.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox584.Value = "= Fields.AV2"
        '
        'TextBox585
        '
        Me.TextBox585.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox585.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox585.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox585.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox585.Style.Color = System.Drawing.Color.Black
        Me.TextBox585.Style.Font.Name = "Arial"
        Me.TextBox585.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox585.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox585.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox585.Value = "= Fields.FJ3"
        '
        'TextBox586
        '
        Me.TextBox586.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox586.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox586.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox586.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox586.Style.Color = System.Drawing.Color.Black
        Me.TextBox586.Style.Font.Name = "Arial"
        Me.TextBox586.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox586.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox586.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox586.Value = "= Fields.FI3"
        '
        'TextBox587
        '
        Me.TextBox587.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox587.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox587.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox587.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox587.Style.Color = System.Drawing.Color.Black
        Me.TextBox587.Style.Font.Name = "Arial"
        Me.TextBox587.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox587.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox587.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox587.Value = "= Fields.CF3"
        '
        'TextBox588
        '
        Me.TextBox588.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox588.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox588.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox588.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox588.Style.Color = System.Drawing.Color.Black
        Me.TextBox588.Style.Font.Name = "Arial"
        Me.TextBox588.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox588.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox588.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox588.Value = "= Fields.CI3"
        '
        'TextBox589
        '
        Me.TextBox589.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox589.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox589.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox589.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox589.Style.Color = System.Drawing.Color.Black
        Me.TextBox589.Style.Font.Name = "Arial"
        Me.TextBox589.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox589.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox589.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox589.Value = "= Fields.AV3"
        '
        'TextBox590
        '
        Me.TextBox590.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox590.Name = "TextBox590"
        Me.TextBox590.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox590.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox590.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox590.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox590.Style.Color = System.Drawing.Color.Black
        Me.TextBox590.Style.Font.Name = "Arial"
        Me.TextBox590.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox590.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox590.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox590.Value = "= Fields.FJ4"
        '
        'TextBox591
        '
        Me.TextBox591.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox591.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox591.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox591.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox591.Style.Color = System.Drawing.Color.Black
        Me.TextBox591.Style.Font.Name = "Arial"
        Me.TextBox591.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox591.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox591.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox591.Value = "= Fields.FI4"
        '
        'TextBox592
        '
        Me.TextBox592.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox592.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox592.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox592.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox592.Style.Color = System.Drawing.Color.Black
        Me.TextBox592.Style.Font.Name = "Arial"
        Me.TextBox592.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox592.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox592.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox592.Value = "= Fields.CF4"
        '
        'TextBox593
        '
        Me.TextBox593.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox593.Name = "TextBox593"
        Me.TextBox593.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox593.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox593.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox593.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox593.Style.Color = System.Drawing.Color.Black
        Me.TextBox593.Style.Font.Name = "Arial"
        Me.TextBox593.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox593.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox593.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox593.Value = "= Fields.CI4"
        '
        'TextBox594
        '
        Me.TextBox594.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox594.Name = "TextBox594"
        Me.TextBox594.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox594.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox594.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox594.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox594.Style.Color = System.Drawing.Color.Black
        Me.TextBox594.Style.Font.Name = "Arial"
        Me.TextBox594.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox594.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox594.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox594.Value = "= Fields.AV4"
        '
        'TextBox595
        '
        Me.TextBox595.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox595.Name = "TextBox595"
        Me.TextBox595.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox595.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox595.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox595.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox595.Style.Color = System.Drawing.Color.Black
        Me.TextBox595.Style.Font.Name = "Arial"
        Me.TextBox595.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox595.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox595.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox595.Value = "= Fields.FJ5"
        '
        'TextBox596
        '
        Me.TextBox596.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox596.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox596.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox596.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox596.Style.Color = System.Drawing.Color.Black
        Me.TextBox596.Style.Font.Name = "Arial"
        Me.TextBox596.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox596.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox596.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox596.Value = "= Fields.FI5"
        '
        'TextBox597
        '
        Me.TextBox597.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox597.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox597.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox597.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox597.Style.Color = System.Drawing.Color.Black
        Me.TextBox597.Style.Font.Name = "Arial"
        Me.TextBox597.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox597.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox597.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox597.Value = "= Fields.CF5"
        '
        'TextBox598
        '
        Me.TextBox598.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox598.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox598.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox598.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox598.Style.Color = System.Drawing.Color.Black
        Me.TextBox598.Style.Font.Name = "Arial"
        Me.TextBox598.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox598.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox598.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox598.Value = "= Fields.CI5"
        '
        'TextBox599
        '
        Me.TextBox599.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox599.Name = "TextBox599"
        Me.TextBox599.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox599.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox599.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox599.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox599.Style.Color = System.Drawing.Color.Black
        Me.TextBox599.Style.Font.Name = "Arial"
        Me.TextBox599.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox599.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox599.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox599.Value = "= Fields.AV5"
        '
        'TextBox600
        '
        Me.TextBox600.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox600.Name = "TextBox600"
        Me.TextBox600.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox600.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox600.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox600.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox600.Style.Color = System.Drawing.Color.Black
        Me.TextBox600.Style.Font.Name = "Arial"
        Me.TextBox600.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox600.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox600.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox600.Value = "= Fields.Al1"
        '
        'TextBox601
        '
        Me.TextBox601.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox601.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox601.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox601.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox601.Style.Color = System.Drawing.Color.Black
        Me.TextBox601.Style.Font.Name = "Arial"
        Me.TextBox601.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox601.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox601.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox601.Value = "= Fields.Al2"
        '
        'TextBox602
        '
        Me.TextBox602.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox602.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox602.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox602.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox602.Style.Color = System.Drawing.Color.Black
        Me.TextBox602.Style.Font.Name = "Arial"
        Me.TextBox602.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox602.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox602.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox602.Value = "= Fields.Al3"
        '
        'TextBox603
        '
        Me.TextBox603.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox603.Name = "TextBox603"
        Me.TextBox603.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox603.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox603.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox603.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox603.Style.Color = System.Drawing.Color.Black
        Me.TextBox603.Style.Font.Name = "Arial"
        Me.TextBox603.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox603.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox603.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox603.Value = "= Fields.Al4"
        '
        'TextBox604
        '
        Me.TextBox604.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox604.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox604.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox604.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox604.Style.Color = System.Drawing.Color.Black
        Me.TextBox604.Style.Font.Name = "Arial"
        Me.TextBox604.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox604.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox604.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox604.Value = "= Fields.Al5"
        '
        'TextBox605
        '
        Me.TextBox605.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox605.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox605.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox605.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox605.Style.Color = System.Drawing.Color.Black
        Me.TextBox605.Style.Font.Name = "Arial"
        Me.TextBox605.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox605.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox605.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox605.Value = "= Fields.Al6"
        '
        'TextBox606
        '
        Me.TextBox606.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
    End Sub
End Class
End Namespace
