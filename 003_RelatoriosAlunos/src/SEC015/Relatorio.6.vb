Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart21()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'FormattingRule1
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        '
        'TextBox374
        '
        Me.TextBox374.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99989980459213257R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox374.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox374.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox374.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.Color = System.Drawing.Color.Black
        Me.TextBox374.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox374.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox374.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox374.Value = "= Fields.NMatricula"
        '
        'FormattingRule2
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        FormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox375
        '
        Me.TextBox375.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox375.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox375.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox375.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.Color = System.Drawing.Color.Black
        Me.TextBox375.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox375.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox375.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox375.Value = "= Fields.Nome"
        '
        'TextBox376
        '
        Me.TextBox376.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox376.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox376.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox376.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.Color = System.Drawing.Color.Black
        Me.TextBox376.Style.Font.Name = "Arial"
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox376.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.Value = "= Fields.FJ1"
        '
        'TextBox377
        '
        Me.TextBox377.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox377.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox377.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.Color = System.Drawing.Color.Black
        Me.TextBox377.Style.Font.Name = "Arial"
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "= Fields.FI1"
        '
        'TextBox378
        '
        Me.TextBox378.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox378.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox378.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox378.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.Color = System.Drawing.Color.Black
        Me.TextBox378.Style.Font.Name = "Arial"
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.Value = "= Fields.CF1"
        '
        'TextBox379
        '
        Me.TextBox379.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox379.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox379.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox379.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.Color = System.Drawing.Color.Black
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox379.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.Value = "= Fields.NProcesso"
        '
        'TextBox380
        '
        Me.TextBox380.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox380.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox380.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox380.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox380.Style.Color = System.Drawing.Color.Black
        Me.TextBox380.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox380.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox380.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox380.Value = "= Fields.Averbamentos"
        '
        'TextBox381
        '
        Me.TextBox381.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox381.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox381.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.Color = System.Drawing.Color.Black
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "= Fields.Pat"
        '
        'TextBox382
        '
        Me.TextBox382.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox382.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox382.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox382.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.Color = System.Drawing.Color.Black
        Me.TextBox382.Style.Font.Name = "Arial"
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox382.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = "= Fields.AV9"
        '
        'TextBox383
        '
        Me.TextBox383.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox383.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox383.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox383.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.Color = System.Drawing.Color.Black
        Me.TextBox383.Style.Font.Name = "Arial"
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox383.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.Value = "= Fields.CI9"
        '
        'TextBox384
        '
        Me.TextBox384.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox384.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox384.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox384.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.Color = System.Drawing.Color.Black
        Me.TextBox384.Style.Font.Name = "Arial"
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox384.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.Value = "= Fields.CF9"
        '
        'TextBox385
        '
        Me.TextBox385.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox385.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox385.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox385.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.Color = System.Drawing.Color.Black
        Me.TextBox385.Style.Font.Name = "Arial"
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox385.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.Value = "= Fields.FI9"
        '
        'TextBox386
        '
        Me.TextBox386.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox386.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox386.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox386.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.Color = System.Drawing.Color.Black
        Me.TextBox386.Style.Font.Name = "Arial"
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.Value = "= Fields.FJ9"
        '
        'TextBox387
        '
        Me.TextBox387.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox387.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox387.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox387.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox387.Style.Color = System.Drawing.Color.Black
        Me.TextBox387.Style.Font.Name = "Arial"
        Me.TextBox387.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox387.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox387.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox387.Value = "= Fields.AV8"
        '
        'TextBox388
        '
        Me.TextBox388.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox388.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox388.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox388.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.Color = System.Drawing.Color.Black
        Me.TextBox388.Style.Font.Name = "Arial"
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.Value = "= Fields.CI8"
        '
        'TextBox389
        '
        Me.TextBox389.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox389.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox389.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox389.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox389.Style.Color = System.Drawing.Color.Black
        Me.TextBox389.Style.Font.Name = "Arial"
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.Value = "= Fields.CF8"
        '
        'TextBox390
        '
        Me.TextBox390.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox390.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox390.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox390.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox390.Style.Color = System.Drawing.Color.Black
        Me.TextBox390.Style.Font.Name = "Arial"
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.Value = "= Fields.FI8"
        '
        'TextBox391
        '
        Me.TextBox391.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox391.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox391.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox391.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox391.Style.Color = System.Drawing.Color.Black
        Me.TextBox391.Style.Font.Name = "Arial"
        Me.TextBox391.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox391.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox391.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox391.Value = "= Fields.FJ8"
        '
        'TextBox392
        '
        Me.TextBox392.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox392.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox392.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox392.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.Color = System.Drawing.Color.Black
        Me.TextBox392.Style.Font.Name = "Arial"
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.Value = "= Fields.AV7"
        '
        'TextBox393
        '
        Me.TextBox393.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox393.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox393.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox393.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.Color = System.Drawing.Color.Black
        Me.TextBox393.Style.Font.Name = "Arial"
        Me.TextBox393.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox393.Value = "= Fields.CI7"
        '
        'TextBox394
        '
        Me.TextBox394.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox394.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox394.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox394.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.Color = System.Drawing.Color.Black
        Me.TextBox394.Style.Font.Name = "Arial"
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox394.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.Value = "= Fields.CF7"
        '
        'TextBox395
        '
        Me.TextBox395.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox395.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox395.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox395.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox395.Style.Color = System.Drawing.Color.Black
        Me.TextBox395.Style.Font.Name = "Arial"
        Me.TextBox395.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox395.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox395.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox395.Value = "= Fields.FI7"
        '
        'TextBox396
        '
        Me.TextBox396.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox396.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox396.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox396.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.Color = System.Drawing.Color.Black
        Me.TextBox396.Style.Font.Name = "Arial"
        Me.TextBox396.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox396.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox396.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox396.Value = "= Fields.FJ7"
        '
        'TextBox397
        '
        Me.TextBox397.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox397.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox397.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox397.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.Color = System.Drawing.Color.Black
        Me.TextBox397.Style.Font.Name = "Arial"
        Me.TextBox397.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox397.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox397.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox397.Value = "= Fields.AV6"
        '
        'TextBox398
        '
        Me.TextBox398.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox398.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox398.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox398.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.Color = System.Drawing.Color.Black
        Me.TextBox398.Style.Font.Name = "Arial"
        Me.TextBox398.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox398.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox398.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox398.Value = "= Fields.CI6"
        '
        'TextBox399
        '
        Me.TextBox399.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox399.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox399.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox399.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox399.Style.Color = System.Drawing.Color.Black
        Me.TextBox399.Style.Font.Name = "Arial"
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox399.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.Value = "= Fields.CF6"
        '
        'TextBox400
        '
        Me.TextBox400.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox400.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox400.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox400.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox400.Style.Color = System.Drawing.Color.Black
        Me.TextBox400.Style.Font.Name = "Arial"
        Me.TextBox400.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox400.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox400.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox400.Value = "= Fields.FI6"
        '
        'TextBox401
        '
        Me.TextBox401.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox401.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox401.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox401.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox401.Style.Color = System.Drawing.Color.Black
        Me.TextBox401.Style.Font.Name = "Arial"
        Me.TextBox401.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox401.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox401.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox401.Value = "= Fields.FJ6"
        '
        'TextBox402
        '
        Me.TextBox402.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox402.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox402.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox402.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox402.Style.Color = System.Drawing.Color.Black
        Me.TextBox402.Style.Font.Name = "Arial"
        Me.TextBox402.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox402.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox402.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox402.Value = "= Fields.CI1"
        '
        'TextBox403
        '
        Me.TextBox403.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox403.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox403.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox403.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox403.Style.Color = System.Drawing.Color.Black
        Me.TextBox403.Style.Font.Name = "Arial"
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox403.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox403.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox403.Value = "= Fields.AV1"
        '
        'TextBox404
        '
        Me.TextBox404.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox404.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox404.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox404.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox404.Style.Color = System.Drawing.Color.Black
        Me.TextBox404.Style.Font.Name = "Arial"
        Me.TextBox404.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox404.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox404.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox404.Value = "= Fields.FJ2"
        '
        'TextBox405
        '
        Me.TextBox405.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox405.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox405.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox405.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox405.Style.Color = System.Drawing.Color.Black
        Me.TextBox405.Style.Font.Name = "Arial"
        Me.TextBox405.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox405.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox405.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox405.Value = "= Fields.FI2"
        '
        'TextBox406
        '
        Me.TextBox406.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox406.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox406.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox406.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox406.Style.Color = System.Drawing.Color.Black
        Me.TextBox406.Style.Font.Name = "Arial"
        Me.TextBox406.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox406.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox406.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox406.Value = "= Fields.CF2"
        '
        'TextBox407
        '
        Me.TextBox407.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox407.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox407.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox407.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox407.Style.Color = System.Drawing.Color.Black
        Me.TextBox407.Style.Font.Name = "Arial"
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox407.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox407.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox407.Value = "= Fields.CI2"
        '
        'TextBox408
        '
        Me.TextBox408.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox408.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox408.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox408.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox408.Style.Color = System.Drawing.Color.Black
        Me.TextBox408.Style.Font.Name = "Arial"
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox408.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox408.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox408.Value = "= Fields.AV2"
        '
        'TextBox409
        '
        Me.TextBox409.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox409.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox409.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox409.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox409.Style.Color = System.Drawing.Color.Black
        Me.TextBox409.Style.Font.Name = "Arial"
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox409.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox409.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox409.Value = "= Fields.FJ3"
        '
        'TextBox410
        '
        Me.TextBox410.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox410.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox410.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox410.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.Style.Color = System.Drawing.Color.Black
        Me.TextBox410.Style.Font.Name = "Arial"
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.Value = "= Fields.FI3"
        '
        'TextBox411
        '
        Me.TextBox411.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox411.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox411.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox411.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.Color = System.Drawing.Color.Black
        Me.TextBox411.Style.Font.Name = "Arial"
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.Value = "= Fields.CF3"
        '
        'TextBox412
        '
        Me.TextBox412.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox412.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox412.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox412.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.Color = System.Drawing.Color.Black
        Me.TextBox412.Style.Font.Name = "Arial"
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.Value = "= Fields.CI3"
        '
        'TextBox413
        '
        Me.TextBox413.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox413.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox413.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox413.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.Color = System.Drawing.Color.Black
        Me.TextBox413.Style.Font.Name = "Arial"
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.Value = "= Fields.AV3"
        '
        'TextBox414
        '
        Me.TextBox414.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox414.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox414.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox414.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.Color = System.Drawing.Color.Black
        Me.TextBox414.Style.Font.Name = "Arial"
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.Value = "= Fields.FJ4"
        '
        'TextBox415
        '
        Me.TextBox415.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox415.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox415.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox415.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.Color = System.Drawing.Color.Black
        Me.TextBox415.Style.Font.Name = "Arial"
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.Value = "= Fields.FI4"
        '
        'TextBox416
        '
        Me.TextBox416.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox416.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox416.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox416.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.Color = System.Drawing.Color.Black
        Me.TextBox416.Style.Font.Name = "Arial"
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.Value = "= Fields.CF4"
        '
        'TextBox417
        '
        Me.TextBox417.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox417.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox417.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox417.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.Color = System.Drawing.Color.Black
        Me.TextBox417.Style.Font.Name = "Arial"
        Me.TextBox417.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox417.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox417.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox417.Value = "= Fields.CI4"
        '
        'TextBox418
        '
        Me.TextBox418.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox418.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox418.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox418.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.Color = System.Drawing.Color.Black
        Me.TextBox418.Style.Font.Name = "Arial"
        Me.TextBox418.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox418.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox418.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox418.Value = "= Fields.AV4"
        '
        'TextBox419
        '
        Me.TextBox419.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox419.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox419.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox419.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.Color = System.Drawing.Color.Black
        Me.TextBox419.Style.Font.Name = "Arial"
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.Value = "= Fields.FJ5"
        '
        'TextBox420
        '
        Me.TextBox420.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox420.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox420.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox420.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.Color = System.Drawing.Color.Black
        Me.TextBox420.Style.Font.Name = "Arial"
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.Value = "= Fields.FI5"
        '
        'TextBox421
        '
        Me.TextBox421.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox421.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox421.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox421.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox421.Style.Color = System.Drawing.Color.Black
        Me.TextBox421.Style.Font.Name = "Arial"
        Me.TextBox421.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.Value = "= Fields.CF5"
        '
        'TextBox422
        '
        Me.TextBox422.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox422.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox422.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox422.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.Color = System.Drawing.Color.Black
        Me.TextBox422.Style.Font.Name = "Arial"
        Me.TextBox422.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox422.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox422.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox422.Value = "= Fields.CI5"
        '
        'TextBox423
        '
        Me.TextBox423.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox423.Name = "TextBox423"
    End Sub
End Class
End Namespace
