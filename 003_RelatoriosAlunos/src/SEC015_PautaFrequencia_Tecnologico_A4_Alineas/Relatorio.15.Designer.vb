Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart18()
        Dim FormattingRule142 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule143 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule142.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule142.Style.Color = System.Drawing.Color.Navy
        FormattingRule142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox452.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9998998045921326R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox452.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox452.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox452.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox452.Style.Color = System.Drawing.Color.Black
        Me.TextBox452.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox452.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox452.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox452.Value = "= Fields.NMatricula"
        FormattingRule143.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule143.Style.Color = System.Drawing.Color.Navy
        FormattingRule143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        FormattingRule143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox453.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule143})
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5220861434936523R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox453.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox453.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox453.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox453.Style.Color = System.Drawing.Color.Black
        Me.TextBox453.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox453.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox453.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox453.Value = "= Fields.Nome"
        Me.TextBox454.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox454.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox454.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox454.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox454.Style.Color = System.Drawing.Color.Black
        Me.TextBox454.Style.Font.Name = "Arial"
        Me.TextBox454.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox454.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox454.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox454.Value = "= Fields.FJ1"
        Me.TextBox455.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox455.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox455.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox455.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox455.Style.Color = System.Drawing.Color.Black
        Me.TextBox455.Style.Font.Name = "Arial"
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox455.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.Value = "= Fields.FI1"
        Me.TextBox456.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox456.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox456.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox456.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox456.Style.Color = System.Drawing.Color.Black
        Me.TextBox456.Style.Font.Name = "Arial"
        Me.TextBox456.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox456.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox456.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox456.Value = "= Fields.CF1"
        Me.TextBox457.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox457.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox457.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox457.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox457.Style.Color = System.Drawing.Color.Black
        Me.TextBox457.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox457.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox457.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox457.Value = "= Fields.NProcesso"
        Me.TextBox458.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox458.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox458.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox458.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox458.Style.Color = System.Drawing.Color.Black
        Me.TextBox458.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox458.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox458.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox458.Value = "= Fields.Averbamentos"
        Me.TextBox459.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox459.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox459.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox459.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox459.Style.Color = System.Drawing.Color.Black
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox459.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.Value = "= Fields.Pat"
        Me.TextBox460.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox460.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox460.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox460.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox460.Style.Color = System.Drawing.Color.Black
        Me.TextBox460.Style.Font.Name = "Arial"
        Me.TextBox460.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox460.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox460.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox460.Value = "= Fields.AV7"
        Me.TextBox461.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox461.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox461.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox461.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox461.Style.Color = System.Drawing.Color.Black
        Me.TextBox461.Style.Font.Name = "Arial"
        Me.TextBox461.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox461.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox461.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox461.Value = "= Fields.CI7"
        Me.TextBox462.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox462.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox462.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox462.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox462.Style.Color = System.Drawing.Color.Black
        Me.TextBox462.Style.Font.Name = "Arial"
        Me.TextBox462.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox462.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox462.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox462.Value = "= Fields.CF7"
        Me.TextBox463.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox463.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox463.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox463.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox463.Style.Color = System.Drawing.Color.Black
        Me.TextBox463.Style.Font.Name = "Arial"
        Me.TextBox463.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox463.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox463.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox463.Value = "= Fields.FI7"
        Me.TextBox464.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox464.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox464.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox464.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox464.Style.Color = System.Drawing.Color.Black
        Me.TextBox464.Style.Font.Name = "Arial"
        Me.TextBox464.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox464.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox464.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox464.Value = "= Fields.FJ7"
        Me.TextBox465.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox465.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox465.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox465.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox465.Style.Color = System.Drawing.Color.Black
        Me.TextBox465.Style.Font.Name = "Arial"
        Me.TextBox465.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox465.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox465.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox465.Value = "= Fields.AV6"
        Me.TextBox466.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox466.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox466.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox466.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox466.Style.Color = System.Drawing.Color.Black
        Me.TextBox466.Style.Font.Name = "Arial"
        Me.TextBox466.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox466.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox466.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox466.Value = "= Fields.CI6"
        Me.TextBox467.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox467.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox467.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox467.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox467.Style.Color = System.Drawing.Color.Black
        Me.TextBox467.Style.Font.Name = "Arial"
        Me.TextBox467.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox467.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox467.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox467.Value = "= Fields.CF6"
        Me.TextBox468.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox468.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox468.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox468.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox468.Style.Color = System.Drawing.Color.Black
        Me.TextBox468.Style.Font.Name = "Arial"
        Me.TextBox468.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox468.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox468.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox468.Value = "= Fields.FI6"
        Me.TextBox469.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox469.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox469.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox469.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox469.Style.Color = System.Drawing.Color.Black
        Me.TextBox469.Style.Font.Name = "Arial"
        Me.TextBox469.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox469.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox469.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox469.Value = "= Fields.FJ6"
        Me.TextBox470.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox470.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox470.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox470.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox470.Style.Color = System.Drawing.Color.Black
        Me.TextBox470.Style.Font.Name = "Arial"
        Me.TextBox470.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox470.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox470.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox470.Value = "= Fields.CI1"
        Me.TextBox471.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox471.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox471.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox471.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox471.Style.Color = System.Drawing.Color.Black
        Me.TextBox471.Style.Font.Name = "Arial"
        Me.TextBox471.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox471.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox471.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox471.Value = "= Fields.AV1"
        Me.TextBox472.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox472.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox472.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox472.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox472.Style.Color = System.Drawing.Color.Black
        Me.TextBox472.Style.Font.Name = "Arial"
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox472.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = "= Fields.FJ2"
        Me.TextBox473.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox473.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox473.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox473.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox473.Style.Color = System.Drawing.Color.Black
        Me.TextBox473.Style.Font.Name = "Arial"
        Me.TextBox473.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox473.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox473.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox473.Value = "= Fields.FI2"
        Me.TextBox474.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox474.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox474.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox474.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox474.Style.Color = System.Drawing.Color.Black
        Me.TextBox474.Style.Font.Name = "Arial"
        Me.TextBox474.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox474.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox474.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox474.Value = "= Fields.CF2"
        Me.TextBox475.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox475.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox475.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox475.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox475.Style.Color = System.Drawing.Color.Black
        Me.TextBox475.Style.Font.Name = "Arial"
        Me.TextBox475.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox475.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox475.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox475.Value = "= Fields.CI2"
        Me.TextBox476.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox476.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox476.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox476.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox476.Style.Color = System.Drawing.Color.Black
        Me.TextBox476.Style.Font.Name = "Arial"
        Me.TextBox476.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox476.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox476.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox476.Value = "= Fields.AV2"
        Me.TextBox477.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox477.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox477.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox477.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox477.Style.Color = System.Drawing.Color.Black
        Me.TextBox477.Style.Font.Name = "Arial"
        Me.TextBox477.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox477.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox477.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox477.Value = "= Fields.FJ3"
        Me.TextBox478.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox478.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox478.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox478.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox478.Style.Color = System.Drawing.Color.Black
        Me.TextBox478.Style.Font.Name = "Arial"
        Me.TextBox478.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox478.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox478.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox478.Value = "= Fields.FI3"
        Me.TextBox479.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox479.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox479.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox479.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox479.Style.Color = System.Drawing.Color.Black
        Me.TextBox479.Style.Font.Name = "Arial"
        Me.TextBox479.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox479.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox479.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox479.Value = "= Fields.CF3"
        Me.TextBox480.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox480.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox480.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox480.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox480.Style.Color = System.Drawing.Color.Black
        Me.TextBox480.Style.Font.Name = "Arial"
        Me.TextBox480.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox480.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox480.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox480.Value = "= Fields.CI3"
        Me.TextBox481.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox481.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox481.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox481.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox481.Style.Color = System.Drawing.Color.Black
        Me.TextBox481.Style.Font.Name = "Arial"
        Me.TextBox481.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox481.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox481.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox481.Value = "= Fields.AV3"
        Me.TextBox482.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox482.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox482.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox482.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox482.Style.Color = System.Drawing.Color.Black
        Me.TextBox482.Style.Font.Name = "Arial"
        Me.TextBox482.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox482.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox482.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox482.Value = "= Fields.FJ4"
        Me.TextBox483.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox483.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox483.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox483.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox483.Style.Color = System.Drawing.Color.Black
        Me.TextBox483.Style.Font.Name = "Arial"
        Me.TextBox483.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox483.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox483.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox483.Value = "= Fields.FI4"
        Me.TextBox484.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox484.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox484.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox484.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox484.Style.Color = System.Drawing.Color.Black
        Me.TextBox484.Style.Font.Name = "Arial"
        Me.TextBox484.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox484.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox484.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox484.Value = "= Fields.CF4"
        Me.TextBox485.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox485.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox485.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox485.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox485.Style.Color = System.Drawing.Color.Black
        Me.TextBox485.Style.Font.Name = "Arial"
        Me.TextBox485.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox485.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox485.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox485.Value = "= Fields.CI4"
        Me.TextBox486.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox486.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox486.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox486.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox486.Style.Color = System.Drawing.Color.Black
        Me.TextBox486.Style.Font.Name = "Arial"
        Me.TextBox486.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox486.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox486.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox486.Value = "= Fields.AV4"
        Me.TextBox487.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox487.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox487.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox487.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox487.Style.Color = System.Drawing.Color.Black
        Me.TextBox487.Style.Font.Name = "Arial"
        Me.TextBox487.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox487.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox487.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox487.Value = "= Fields.FJ5"
        Me.TextBox488.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox488.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox488.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox488.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox488.Style.Color = System.Drawing.Color.Black
        Me.TextBox488.Style.Font.Name = "Arial"
        Me.TextBox488.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox488.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox488.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox488.Value = "= Fields.FI5"
        Me.TextBox489.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox489.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox489.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox489.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox489.Style.Color = System.Drawing.Color.Black
        Me.TextBox489.Style.Font.Name = "Arial"
        Me.TextBox489.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox489.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox489.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox489.Value = "= Fields.CF5"
        Me.TextBox490.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox490.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox490.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox490.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox490.Style.Color = System.Drawing.Color.Black
        Me.TextBox490.Style.Font.Name = "Arial"
        Me.TextBox490.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox490.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox490.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox490.Value = "= Fields.CI5"
        Me.TextBox491.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox491.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox491.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox491.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox491.Style.Color = System.Drawing.Color.Black
        Me.TextBox491.Style.Font.Name = "Arial"
        Me.TextBox491.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox491.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox491.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox491.Value = "= Fields.AV5"
        Me.TextBox492.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox492.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox492.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox492.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox492.Style.Color = System.Drawing.Color.Black
        Me.TextBox492.Style.Font.Name = "Arial"
        Me.TextBox492.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox492.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox492.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox492.Value = "= Fields.Al1"
        Me.TextBox493.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox493.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox493.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox493.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox493.Style.Color = System.Drawing.Color.Black
        Me.TextBox493.Style.Font.Name = "Arial"
        Me.TextBox493.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox493.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox493.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox493.Value = "= Fields.Al2"
        Me.TextBox494.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox494.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox494.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox494.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox494.Style.Color = System.Drawing.Color.Black
        Me.TextBox494.Style.Font.Name = "Arial"
        Me.TextBox494.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox494.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox494.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox494.Value = "= Fields.Al3"
        Me.TextBox495.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox495.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox495.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox495.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox495.Style.Color = System.Drawing.Color.Black
        Me.TextBox495.Style.Font.Name = "Arial"
        Me.TextBox495.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox495.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox495.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox495.Value = "= Fields.Al4"
        Me.TextBox496.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox496.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox496.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox496.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox496.Style.Color = System.Drawing.Color.Black
        Me.TextBox496.Style.Font.Name = "Arial"
        Me.TextBox496.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox496.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox496.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox496.Value = "= Fields.Al5"
        Me.TextBox497.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox497.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox497.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox497.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox497.Style.Color = System.Drawing.Color.Black
        Me.TextBox497.Style.Font.Name = "Arial"
        Me.TextBox497.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox497.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox497.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox497.Value = "= Fields.Al6"
        Me.TextBox498.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox498.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox498.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox498.Style.BorderStyle.Default = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox498.Style.Color = System.Drawing.Color.Black
        Me.TextBox498.Style.Font.Name = "Arial"
        Me.TextBox498.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox498.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox498.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    End Sub
End Class
End Namespace
