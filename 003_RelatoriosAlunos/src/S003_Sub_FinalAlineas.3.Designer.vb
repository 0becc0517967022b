Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalAlineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim FormattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        '
        'TextBox324
        '
        Me.TextBox324.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox324.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "CIF"
        '
        'TextBox325
        '
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox325.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox325.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox325.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox325.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox325.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox325.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox325.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox325.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox325.Style.Color = System.Drawing.Color.Navy
        Me.TextBox325.Style.Font.Bold = True
        Me.TextBox325.Style.Font.Name = "Arial"
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox325.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox325.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "AV"
        '
        'TextBox326
        '
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox326.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox326.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox326.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox326.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox326.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox326.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox326.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.Style.Color = System.Drawing.Color.Navy
        Me.TextBox326.Style.Font.Name = "Arial"
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox326.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox326.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.Value = "AL"
        '
        'TextBox327
        '
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox327.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox327.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox327.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox327.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox327.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox327.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox327.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox327.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox327.Style.Color = System.Drawing.Color.Navy
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.Value = "= Fields.Disc6"
        '
        'TextBox328
        '
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox328.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox328.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox328.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox328.Style.Color = System.Drawing.Color.Navy
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.Value = "= Fields.TipoFormacao6"
        '
        'TextBox329
        '
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox329.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox329.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox329.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox329.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox329.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox329.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox329.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox329.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox329.Style.Color = System.Drawing.Color.Navy
        Me.TextBox329.Style.Font.Name = "Arial"
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox329.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox329.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.Value = "FJ"
        '
        'TextBox330
        '
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox330.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox330.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox330.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox330.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox330.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox330.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox330.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox330.Style.Color = System.Drawing.Color.Navy
        Me.TextBox330.Style.Font.Name = "Arial"
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox330.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox330.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.Value = "FI"
        '
        'TextBox331
        '
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox331.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox331.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox331.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox331.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox331.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox331.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox331.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox331.Style.Color = System.Drawing.Color.Navy
        Me.TextBox331.Style.Font.Bold = True
        Me.TextBox331.Style.Font.Name = "Arial"
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox331.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox331.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.Value = "CF"
        '
        'TextBox332
        '
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox332.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox332.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox332.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox332.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox332.Style.Color = System.Drawing.Color.Navy
        Me.TextBox332.Style.Font.Bold = True
        Me.TextBox332.Style.Font.Name = "Arial"
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox332.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox332.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "CIF"
        '
        'TextBox333
        '
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox333.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox333.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox333.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox333.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox333.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox333.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox333.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox333.Style.Color = System.Drawing.Color.Navy
        Me.TextBox333.Style.Font.Bold = True
        Me.TextBox333.Style.Font.Name = "Arial"
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox333.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox333.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.Value = "AV"
        '
        'TextBox334
        '
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox334.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox334.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox334.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox334.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox334.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox334.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox334.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.Style.Color = System.Drawing.Color.Navy
        Me.TextBox334.Style.Font.Name = "Arial"
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox334.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox334.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox334.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.Value = "AL"
        '
        'TextBox335
        '
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox335.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox335.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox335.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox335.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox335.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox335.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox335.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox335.Style.Color = System.Drawing.Color.Navy
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.Value = "= Fields.Disc7"
        '
        'TextBox336
        '
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox336.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox336.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox336.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox336.Style.Color = System.Drawing.Color.Navy
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.Value = "= Fields.TipoFormacao7"
        '
        'TextBox338
        '
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox338.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox338.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox338.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox338.Style.Color = System.Drawing.Color.Navy
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.Value = "Averbamentos"
        '
        'TextBox339
        '
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox339.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox339.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.Color = System.Drawing.Color.Navy
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox339.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox339.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'grpFooterFinalAlineas
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.grpFooterFinalAlineas.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.grpFooterFinalAlineas.Height = Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R)
        Me.grpFooterFinalAlineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table7})
        Me.grpFooterFinalAlineas.KeepTogether = False
        Me.grpFooterFinalAlineas.Name = "grpFooterFinalAlineas"
        Me.grpFooterFinalAlineas.Style.Visible = True
        '
        'Table7
        '
        Me.Table7.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Niveis"))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.9499993324279785R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6414928436279297R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6414942741394043R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.563542127609253R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.612917423248291R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.612917184829712R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5864579677581787R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5335428714752197R)))
        Me.Table7.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table7.Body.SetCellContent(0, 0, Me.TextBox462)
        Me.Table7.Body.SetCellContent(0, 1, Me.TextBox464)
        Me.Table7.Body.SetCellContent(0, 2, Me.TextBox465)
        Me.Table7.Body.SetCellContent(0, 3, Me.TextBox466)
        Me.Table7.Body.SetCellContent(0, 4, Me.TextBox467)
        Me.Table7.Body.SetCellContent(0, 5, Me.TextBox468)
        Me.Table7.Body.SetCellContent(0, 6, Me.TextBox469)
        Me.Table7.Body.SetCellContent(0, 7, Me.TextBox470)
        TableGroup19.ReportItem = Me.TextBox472
        TableGroup20.ReportItem = Me.TextBox473
        TableGroup21.ReportItem = Me.TextBox474
        TableGroup22.Name = "Group1"
        TableGroup22.ReportItem = Me.TextBox475
        TableGroup23.Name = "Group2"
        TableGroup23.ReportItem = Me.TextBox476
        TableGroup24.Name = "Group3"
        TableGroup24.ReportItem = Me.TextBox477
        TableGroup25.Name = "Group4"
        TableGroup25.ReportItem = Me.TextBox478
        TableGroup26.Name = "Group8"
        TableGroup26.ReportItem = Me.TextBox480
        Me.Table7.ColumnGroups.Add(TableGroup19)
        Me.Table7.ColumnGroups.Add(TableGroup20)
        Me.Table7.ColumnGroups.Add(TableGroup21)
        Me.Table7.ColumnGroups.Add(TableGroup22)
        Me.Table7.ColumnGroups.Add(TableGroup23)
        Me.Table7.ColumnGroups.Add(TableGroup24)
        Me.Table7.ColumnGroups.Add(TableGroup25)
        Me.Table7.ColumnGroups.Add(TableGroup26)
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule6.Style.Visible = False
        Me.Table7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.Table7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox462, Me.TextBox464, Me.TextBox465, Me.TextBox466, Me.TextBox467, Me.TextBox468, Me.TextBox469, Me.TextBox470, Me.TextBox472, Me.TextBox473, Me.TextBox474, Me.TextBox475, Me.TextBox476, Me.TextBox477, Me.TextBox478, Me.TextBox480})
        Me.Table7.KeepTogether = True
        Me.Table7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9499973058700562R), Telerik.Reporting.Drawing.Unit.Cm(0.29990094900131226R))
        Me.Table7.Name = "Table7"
        TableGroup27.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup27.Name = "DetailGroup"
        Me.Table7.RowGroups.Add(TableGroup27)
        Me.Table7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.142364501953125R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R))
        '
        'TextBox462
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaNivel, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule7.Style.Color = System.Drawing.Color.Navy
        FormattingRule7.Style.Font.Bold = True
        Me.TextBox462.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox462.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox462.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox462.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox462.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox462.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox462.Value = "= Fields.Niveis"
        '
        'TextBox464
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox464.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.641493082046509R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox464.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox464.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox464.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox464.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox464.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox464.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox464.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox464.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox464.Value = "= Fields.Disc1"
        '
        'TextBox465
        '
        Me.TextBox465.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.641494035720825R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox465.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox465.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox465.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox465.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox465.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox465.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox465.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox465.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox465.Value = "= Fields.Disc2"
        '
        'TextBox466
        '
        Me.TextBox466.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.563541889190674R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox466.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox466.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox466.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox466.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox466.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox466.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox466.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox466.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox466.StyleName = ""
        Me.TextBox466.Value = "= Fields.Disc3"
        '
        'TextBox467
        '
        Me.TextBox467.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.612917423248291R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox467.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox467.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox467.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox467.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox467.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox467.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox467.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox467.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox467.StyleName = ""
        Me.TextBox467.Value = "= Fields.Disc4"
        '
        'TextBox468
        '
        Me.TextBox468.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6129167079925537R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox468.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox468.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox468.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox468.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox468.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox468.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox468.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox468.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox468.StyleName = ""
        Me.TextBox468.Value = "= Fields.Disc5"
        '
        'TextBox469
        '
        Me.TextBox469.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.586458206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox469.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox469.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox469.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox469.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox469.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox469.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox469.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox469.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox469.StyleName = ""
        Me.TextBox469.Value = "= Fields.Disc6"
        '
        'TextBox470
        '
        Me.TextBox470.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5335428714752197R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox470.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox470.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox470.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox470.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox470.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox470.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox470.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox470.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox470.StyleName = ""
        Me.TextBox470.Value = "= Fields.Disc7"
        '
        'grpHeaderFinalAlineas
        '
        Me.grpHeaderFinalAlineas.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5401002168655396R)
        Me.grpHeaderFinalAlineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TableS015_Sem_PAT})
        Me.grpHeaderFinalAlineas.KeepTogether = False
        Me.grpHeaderFinalAlineas.Name = "grpHeaderFinalAlineas"
        Me.grpHeaderFinalAlineas.Style.Visible = True
        '
        'TableS015_Sem_PAT
        '
        Me.TableS015_Sem_PAT.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDados"))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9500027894973755R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.950001239776611R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999998867511749R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999998867511749R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999998867511749R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
    End Sub
End Class
End Namespace
