Namespace Relatorios.Alunos
Partial Public Class S003_Sub_Alineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox554
        '
        Me.TextBox554.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox554.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox554.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox554.StyleName = ""
        Me.TextBox554.Value = "AL"
        '
        'TextBox555
        '
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2600002288818359R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox555.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox555.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox555.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox555.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox555.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox555.Style.Color = System.Drawing.Color.Navy
        Me.TextBox555.Style.Font.Name = "Arial"
        Me.TextBox555.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox555.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox555.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox555.Value = "= Fields.Disc7"
        '
        'TextBox556
        '
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2600002288818359R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox556.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox556.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox556.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox556.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox556.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox556.Style.Color = System.Drawing.Color.Navy
        Me.TextBox556.Style.Font.Name = "Arial"
        Me.TextBox556.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox556.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox556.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox556.Value = "= Fields.TipoFormacao7"
        '
        'TextBox557
        '
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox557.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox557.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox557.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox557.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox557.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox557.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox557.Style.Color = System.Drawing.Color.Navy
        Me.TextBox557.Style.Font.Bold = False
        Me.TextBox557.Style.Font.Name = "Arial"
        Me.TextBox557.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox557.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox557.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox557.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox557.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox557.Value = "FJ"
        '
        'TextBox558
        '
        Me.TextBox558.Name = "TextBox558"
        Me.TextBox558.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56520617008209229R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox558.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox558.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox558.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox558.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox558.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox558.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox558.Style.Color = System.Drawing.Color.Navy
        Me.TextBox558.Style.Font.Bold = False
        Me.TextBox558.Style.Font.Name = "Arial"
        Me.TextBox558.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox558.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox558.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox558.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox558.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox558.Value = "FI"
        '
        'TextBox559
        '
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox559.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox559.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox559.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox559.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox559.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox559.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox559.Style.Color = System.Drawing.Color.Navy
        Me.TextBox559.Style.Font.Bold = True
        Me.TextBox559.Style.Font.Name = "Arial"
        Me.TextBox559.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox559.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox559.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox559.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox559.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox559.Value = "CF"
        '
        'TextBox560
        '
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox560.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox560.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox560.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox560.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox560.Style.Color = System.Drawing.Color.Navy
        Me.TextBox560.Style.Font.Bold = False
        Me.TextBox560.Style.Font.Name = "Arial"
        Me.TextBox560.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox560.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox560.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox560.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox560.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox560.StyleName = ""
        Me.TextBox560.Value = "AL"
        '
        'TextBox561
        '
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2600002288818359R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox561.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox561.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox561.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox561.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox561.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox561.Style.Color = System.Drawing.Color.Navy
        Me.TextBox561.Style.Font.Name = "Arial"
        Me.TextBox561.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox561.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox561.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox561.Value = "= Fields.Disc8"
        '
        'TextBox562
        '
        Me.TextBox562.Name = "TextBox562"
        Me.TextBox562.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2600002288818359R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox562.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox562.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox562.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox562.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox562.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox562.Style.Color = System.Drawing.Color.Navy
        Me.TextBox562.Style.Font.Name = "Arial"
        Me.TextBox562.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox562.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox562.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox562.Value = "= Fields.TipoFormacao8"
        '
        'TextBox563
        '
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(1.2000002861022949R))
        Me.TextBox563.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox563.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox563.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox563.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox563.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox563.Style.Color = System.Drawing.Color.Navy
        Me.TextBox563.Style.Font.Name = "Arial"
        Me.TextBox563.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox563.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox563.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox563.Value = "Averbamentos"
        '
        'TextBox564
        '
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.94999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(1.2000002861022949R))
        Me.TextBox564.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox564.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox564.Style.BorderColor.Right = System.Drawing.Color.LightGray
        Me.TextBox564.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox564.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox564.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox564.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox564.Style.Color = System.Drawing.Color.Navy
        Me.TextBox564.Style.Font.Name = "Arial"
        Me.TextBox564.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox564.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox564.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox564.Value = "Nº Proc."
        '
        'grpFooterAlineas
        '
        Me.grpFooterAlineas.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R)
        Me.grpFooterAlineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.grpFooterAlineas.KeepTogether = False
        Me.grpFooterAlineas.Name = "grpFooterAlineas"
        Me.grpFooterAlineas.Style.Visible = True
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Niveis"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0700011253356934R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2866194248199463R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.3132562637329102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2337932586669922R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2867963314056396R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2602782249450684R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2602782249450684R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2073333263397217R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2603380680084229R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox565)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox566)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox567)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox568)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox569)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox570)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox571)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox572)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox573)
        TableGroup10.ReportItem = Me.TextBox574
        TableGroup11.ReportItem = Me.TextBox575
        TableGroup12.ReportItem = Me.TextBox576
        TableGroup13.Name = "Group1"
        TableGroup13.ReportItem = Me.TextBox577
        TableGroup14.Name = "Group2"
        TableGroup14.ReportItem = Me.TextBox578
        TableGroup15.Name = "Group3"
        TableGroup15.ReportItem = Me.TextBox579
        TableGroup16.Name = "Group4"
        TableGroup16.ReportItem = Me.TextBox580
        TableGroup17.Name = "group35"
        TableGroup17.ReportItem = Me.TextBox581
        TableGroup18.Name = "Group8"
        TableGroup18.ReportItem = Me.TextBox582
        Me.Table2.ColumnGroups.Add(TableGroup10)
        Me.Table2.ColumnGroups.Add(TableGroup11)
        Me.Table2.ColumnGroups.Add(TableGroup12)
        Me.Table2.ColumnGroups.Add(TableGroup13)
        Me.Table2.ColumnGroups.Add(TableGroup14)
        Me.Table2.ColumnGroups.Add(TableGroup15)
        Me.Table2.ColumnGroups.Add(TableGroup16)
        Me.Table2.ColumnGroups.Add(TableGroup17)
        Me.Table2.ColumnGroups.Add(TableGroup18)
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule4.Style.Visible = False
        Me.Table2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox565, Me.TextBox566, Me.TextBox567, Me.TextBox568, Me.TextBox569, Me.TextBox570, Me.TextBox571, Me.TextBox572, Me.TextBox573, Me.TextBox574, Me.TextBox575, Me.TextBox576, Me.TextBox577, Me.TextBox578, Me.TextBox579, Me.TextBox580, Me.TextBox581, Me.TextBox582})
        Me.Table2.KeepTogether = True
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9499973058700562R), Telerik.Reporting.Drawing.Unit.Cm(0.29990094900131226R))
        Me.Table2.Name = "Table2"
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup1.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup1)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.178691864013672R), Telerik.Reporting.Drawing.Unit.Cm(0.80000007152557373R))
        '
        'TextBox565
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaNivel, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Bold = True
        Me.TextBox565.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox565.Name = "TextBox565"
        Me.TextBox565.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.070000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox565.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox565.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox565.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox565.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox565.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox565.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox565.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox565.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox565.Value = "= Fields.Niveis"
        '
        'TextBox566
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox566.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox566.Name = "TextBox566"
        Me.TextBox566.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2866189479827881R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox566.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox566.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox566.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox566.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox566.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox566.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox566.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox566.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox566.Value = "= Fields.Disc1"
        '
        'TextBox567
        '
        Me.TextBox567.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox567.Name = "TextBox567"
        Me.TextBox567.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3132560253143311R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox567.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox567.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox567.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox567.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox567.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox567.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox567.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox567.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox567.Value = "= Fields.Disc2"
        '
        'TextBox568
        '
        Me.TextBox568.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox568.Name = "TextBox568"
        Me.TextBox568.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.233793020248413R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox568.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox568.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox568.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox568.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox568.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox568.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox568.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox568.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox568.StyleName = ""
        Me.TextBox568.Value = "= Fields.Disc3"
        '
        'TextBox569
        '
        Me.TextBox569.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox569.Name = "TextBox569"
        Me.TextBox569.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2867958545684814R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox569.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox569.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox569.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox569.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox569.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox569.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox569.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox569.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox569.StyleName = ""
        Me.TextBox569.Value = "= Fields.Disc4"
        '
        'TextBox570
        '
        Me.TextBox570.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox570.Name = "TextBox570"
        Me.TextBox570.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2602784633636475R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox570.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox570.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox570.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox570.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox570.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox570.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox570.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox570.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox570.StyleName = ""
        Me.TextBox570.Value = "= Fields.Disc5"
        '
        'TextBox571
        '
        Me.TextBox571.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox571.Name = "TextBox571"
        Me.TextBox571.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2602784633636475R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox571.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox571.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox571.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox571.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox571.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox571.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox571.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox571.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox571.StyleName = ""
        Me.TextBox571.Value = "= Fields.Disc6"
        '
        'TextBox572
        '
        Me.TextBox572.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox572.Name = "TextBox572"
        Me.TextBox572.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2603380680084229R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox572.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox572.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox572.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox572.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox572.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox572.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox572.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox572.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox572.StyleName = ""
        Me.TextBox572.Value = "= Fields.Disc8"
        '
        'TextBox573
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox573.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox573.Name = "TextBox573"
        Me.TextBox573.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2073326110839844R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox573.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox573.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox573.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox573.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox573.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox573.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox573.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox573.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox573.StyleName = ""
        Me.TextBox573.Value = "= Fields.Disc7"
        '
        'grpHeaderAlineas
        '
        Me.grpHeaderAlineas.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5400004386901855R)
        Me.grpHeaderAlineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.grpHeaderAlineas.KeepTogether = False
        Me.grpHeaderAlineas.Name = "grpHeaderAlineas"
        Me.grpHeaderAlineas.Style.Visible = True
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.94999736547470093R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0699992179870605R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56500005722045898R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56500005722045898R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56500011682510376R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56500005722045898R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499993801116943R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.56499975919723511R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9500000476837158R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox471)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox479)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox481)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox482)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox483)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox484)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox485)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox486)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox487)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox488)
    End Sub
End Class
End Namespace
