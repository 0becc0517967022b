Namespace Relatorios.Alunos.EB115
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRuleArray As Telerik.Reporting.Drawing.FormattingRule()
        Dim reportItemBaseArray As Telerik.Reporting.ReportItemBase()
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna60", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule8.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting3 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox138.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule7
        formattingRuleArray(1) = formattingRule8
        conditionalFormatting3.AddRange(formattingRuleArray)
        TextBox138.Name = "TextBox138"
        Dim textItem3 As Telerik.Reporting.TextBox = TextBox138
        textItem3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox138.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox138.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox138.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox138.Style.Color = System.Drawing.Color.Black
        TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox138.Value = "= Fields.C60"
        TextBox139.Angle = 0R
        TextBox139.CanGrow = False
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna59", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule10.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting4 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox139.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule10
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting4.AddRange(formattingRuleArray)
        TextBox139.Name = "TextBox139"
        Dim textItem4 As Telerik.Reporting.TextBox = TextBox139
        textItem4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox139.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox139.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox139.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox139.Style.Color = System.Drawing.Color.Black
        TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox139.Value = "= Fields.C59"
        TextBox140.Angle = 0R
        TextBox140.CanGrow = False
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna58", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule18.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule18.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting5 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox140.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule18
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting5.AddRange(formattingRuleArray)
        TextBox140.Name = "TextBox140"
        Dim textItem5 As Telerik.Reporting.TextBox = TextBox140
        textItem5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox140.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox140.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox140.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox140.Style.Color = System.Drawing.Color.Black
        TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox140.Value = "= Fields.C58"
        TextBox141.Angle = 0R
        TextBox141.CanGrow = False
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna57", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule19.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting6 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox141.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule19
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting6.AddRange(formattingRuleArray)
        TextBox141.Name = "TextBox141"
        Dim textItem6 As Telerik.Reporting.TextBox = TextBox141
        textItem6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox141.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox141.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox141.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox141.Style.Color = System.Drawing.Color.Black
        TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox141.Value = "= Fields.C57"
        TextBox142.Angle = 0R
        TextBox142.CanGrow = False
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna56", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule20.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule20.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting7 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox142.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule20
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting7.AddRange(formattingRuleArray)
        TextBox142.Name = "TextBox142"
        Dim textItem7 As Telerik.Reporting.TextBox = TextBox142
        textItem7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox142.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox142.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox142.Style.Color = System.Drawing.Color.Black
        TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox142.Value = "= Fields.C56"
        TextBox143.Angle = 0R
        TextBox143.CanGrow = False
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna55", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule21.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule21.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting8 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox143.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule21
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting8.AddRange(formattingRuleArray)
        TextBox143.Name = "TextBox143"
        Dim textItem8 As Telerik.Reporting.TextBox = TextBox143
        textItem8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox143.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox143.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox143.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox143.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox143.Style.Color = System.Drawing.Color.Black
        TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox143.Value = "= Fields.C55"
        TextBox144.Angle = 0R
        TextBox144.CanGrow = False
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna54", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule22.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule22.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting9 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox144.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule22
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting9.AddRange(formattingRuleArray)
        TextBox144.Name = "TextBox144"
        Dim textItem9 As Telerik.Reporting.TextBox = TextBox144
        textItem9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox144.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox144.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox144.Style.Color = System.Drawing.Color.Black
        TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox144.Value = "= Fields.C54"
        TextBox145.Angle = 0R
        TextBox145.CanGrow = False
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna53", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule23.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting10 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox145.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule23
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting10.AddRange(formattingRuleArray)
        TextBox145.Name = "TextBox145"
        Dim textItem10 As Telerik.Reporting.TextBox = TextBox145
        textItem10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox145.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox145.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox145.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox145.Style.Color = System.Drawing.Color.Black
        TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox145.Value = "= Fields.C53"
        TextBox146.Angle = 0R
        TextBox146.CanGrow = False
        formattingRule24.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna52", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule24.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule24.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting11 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox146.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule24
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting11.AddRange(formattingRuleArray)
        TextBox146.Name = "TextBox146"
        Dim textItem11 As Telerik.Reporting.TextBox = TextBox146
        textItem11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox146.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox146.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox146.Style.Color = System.Drawing.Color.Black
        TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox146.Value = "= Fields.C52"
        TextBox147.Angle = 0R
        TextBox147.CanGrow = False
        formattingRule25.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna51", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule25.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule25.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting12 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox147.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule25
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting12.AddRange(formattingRuleArray)
        TextBox147.Name = "TextBox147"
        Dim textItem12 As Telerik.Reporting.TextBox = TextBox147
        textItem12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox147.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox147.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox147.Style.Color = System.Drawing.Color.Black
        TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox147.Value = "= Fields.C51"
        TextBox148.Angle = 0R
        TextBox148.CanGrow = False
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna50", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule26.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule26.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting13 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox148.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule26
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting13.AddRange(formattingRuleArray)
        TextBox148.Name = "TextBox148"
        Dim textItem13 As Telerik.Reporting.TextBox = TextBox148
        textItem13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox148.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox148.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox148.Style.Color = System.Drawing.Color.Black
        TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox148.Value = "= Fields.C50"
        TextBox149.Angle = 0R
        TextBox149.CanGrow = False
        formattingRule27.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna49", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule27.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule27.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Dim conditionalFormatting14 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox149.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(1) {}
        formattingRuleArray(0) = formattingRule27
        formattingRuleArray(1) = formattingRule7
        conditionalFormatting14.AddRange(formattingRuleArray)
        TextBox149.Name = "TextBox149"
        Dim textItem14 As Telerik.Reporting.TextBox = TextBox149
        textItem14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox149.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox149.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox149.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox149.Style.Color = System.Drawing.Color.Black
        TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox149.Value = "= Fields.C49"
        Dim textItem43 As Telerik.Reporting.TextBox = TextBox166
        textItem43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.9089505672454834R))
        TextBox166.Name = "TextBox166"
        Dim textItem44 As Telerik.Reporting.TextBox = TextBox166
        textItem44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.2717106342315674R))
        TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox166.Style.Color = System.Drawing.Color.Black
        TextBox166.Value = ""
        GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R)
        Dim itemCollection2 As Telerik.Reporting.ReportItemBase.ItemCollection = GroupHeaderSection1.Items
        reportItemBaseArray = New Telerik.Reporting.ReportItemBase(4) {}
        reportItemBaseArray(0) = TextBox4
        reportItemBaseArray(1) = TextBox3
        reportItemBaseArray(2) = TextBox6
        reportItemBaseArray(3) = TextBox5
        reportItemBaseArray(4) = TextBox43
        itemCollection2.AddRange(reportItemBaseArray)
        GroupHeaderSection1.Name = "GroupHeaderSection1"
        GroupHeaderSection1.PrintOnEveryPage = True
        Dim textItem28 As Telerik.Reporting.TextBox = TextBox4
        textItem28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4166805669665337E-002R))
        TextBox4.Name = "TextBox4"
        Dim textItem29 As Telerik.Reporting.TextBox = TextBox4
        textItem29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox4.Style.Color = System.Drawing.Color.White
        TextBox4.Style.Font.Bold = True
        TextBox4.Style.Font.Name = "Tahoma"
        TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        TextBox4.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox4.Value = "REGISTO DE AVALIAÇÃO INTERCALAR"
        Dim textItem30 As Telerik.Reporting.TextBox = TextBox3
        textItem30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.995208263397217R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        TextBox3.Name = "TextBox3"
        Dim textItem31 As Telerik.Reporting.TextBox = TextBox3
        textItem31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox3.Style.Color = System.Drawing.Color.White
        TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox3.Value = "Disciplina"
        Dim textItem32 As Telerik.Reporting.TextBox = TextBox6
        textItem32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.979583263397217R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        TextBox6.Name = "TextBox6"
        Dim textItem33 As Telerik.Reporting.TextBox = TextBox6
        textItem33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.99959659576416R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        TextBox6.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox6.Style.Color = System.Drawing.Color.Black
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = "= Fields.Disciplina"
        Dim textItem34 As Telerik.Reporting.TextBox = TextBox5
        textItem34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.923750102519989R))
        TextBox5.Name = "TextBox5"
        Dim textItem35 As Telerik.Reporting.TextBox = TextBox5
        textItem35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.699899911880493R), Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R))
        TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox5.Style.Color = System.Drawing.Color.Navy
        TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox5.Value = "{Fields.AnoLetivo}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{Fields.Ano} - {Field" & _
            "s.Turma}"
        Dim textItem36 As Telerik.Reporting.TextBox = TextBox43
        textItem36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(2.4166805669665337E-002R))
        TextBox43.Name = "TextBox43"
        Dim textItem37 As Telerik.Reporting.TextBox = TextBox43
        textItem37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.27229118347168R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        TextBox43.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox43.Style.Color = System.Drawing.Color.White
        TextBox43.Style.Font.Bold = True
        TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox43.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox43.Value = "{ToUpper(Fields.CicloEnsino)} - {Fields.DL}"
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde36", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule1.Style.Visible = False
        Dim conditionalFormatting1 As Telerik.Reporting.Drawing.ConditionalFormatting = GroupFooterSection2.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(0) {}
        formattingRuleArray(0) = formattingRule1
        conditionalFormatting1.AddRange(formattingRuleArray)
        GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(4.217308044433594R)
        Dim itemCollection1 As Telerik.Reporting.ReportItemBase.ItemCollection = GroupFooterSection2.Items
        reportItemBaseArray = New Telerik.Reporting.ReportItemBase(1) {}
        reportItemBaseArray(0) = TextBox2
        reportItemBaseArray(1) = Table1
        itemCollection1.AddRange(reportItemBaseArray)
        GroupFooterSection2.Name = "GroupFooterSection2"
        Dim textItem38 As Telerik.Reporting.TextBox = TextBox2
        textItem38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.9677083492279053R))
        TextBox2.Name = "TextBox2"
        Dim textItem39 As Telerik.Reporting.TextBox = TextBox2
        textItem39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.24959957599639893R))
        TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox2.Style.Color = System.Drawing.Color.Black
        TextBox2.Value = ""
        Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Parametro"))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.999997615814209R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Table1.Body.SetCellContent(0, 0, TextBox7)
        Table1.Body.SetCellContent(0, 1, TextBox8)
        Table1.Body.SetCellContent(0, 13, TextBox9)
        Table1.Body.SetCellContent(0, 12, TextBox10)
        Table1.Body.SetCellContent(0, 11, TextBox11)
        Table1.Body.SetCellContent(0, 10, TextBox12)
        Table1.Body.SetCellContent(0, 9, TextBox13)
        Table1.Body.SetCellContent(0, 8, TextBox15)
        Table1.Body.SetCellContent(0, 7, TextBox16)
        Table1.Body.SetCellContent(0, 6, TextBox18)
        Table1.Body.SetCellContent(0, 5, TextBox23)
        Table1.Body.SetCellContent(0, 4, TextBox24)
        Table1.Body.SetCellContent(0, 3, TextBox25)
        Table1.Body.SetCellContent(0, 2, TextBox27)
        group12.Name = "Group4"
        group12.ReportItem = TextBox28
        group13.Name = "Group5"
        group13.ReportItem = TextBox29
        tableGroup1.ChildGroups.Add(group12)
        tableGroup1.ChildGroups.Add(group13)
        tableGroup1.Name = "Group1"
        tableGroup1.ReportItem = TextBox30
        group14.Name = "Group3"
        group14.ReportItem = TextBox31
        group15.Name = "Group2"
        group15.ReportItem = TextBox32
        group16.Name = "Group6"
        group16.ReportItem = TextBox33
        group17.Name = "Group7"
        group17.ReportItem = TextBox34
        group18.Name = "Group8"
        group18.ReportItem = TextBox35
        group19.Name = "Group9"
        group19.ReportItem = TextBox37
        group20.Name = "Group10"
        group20.ReportItem = TextBox38
        group21.Name = "Group11"
        group21.ReportItem = TextBox39
        group22.Name = "Group12"
        group22.ReportItem = TextBox40
        group23.Name = "Group13"
        group23.ReportItem = TextBox41
        group24.Name = "Group14"
        group24.ReportItem = TextBox42
        group25.Name = "Group15"
        group25.ReportItem = TextBox53
        Table1.ColumnGroups.Add(tableGroup1)
        Table1.ColumnGroups.Add(group14)
        Table1.ColumnGroups.Add(group15)
        Table1.ColumnGroups.Add(group16)
        Table1.ColumnGroups.Add(group17)
        Table1.ColumnGroups.Add(group18)
        Table1.ColumnGroups.Add(group19)
        Table1.ColumnGroups.Add(group20)
        Table1.ColumnGroups.Add(group21)
        Table1.ColumnGroups.Add(group22)
        Table1.ColumnGroups.Add(group23)
        Table1.ColumnGroups.Add(group24)
        Table1.ColumnGroups.Add(group25)
        Dim itemCollection3 As Telerik.Reporting.ReportItemBase.ItemCollection = Table1.Items
        reportItemBaseArray = New Telerik.Reporting.ReportItemBase(28) {}
        reportItemBaseArray(0) = TextBox7
        reportItemBaseArray(1) = TextBox8
        reportItemBaseArray(2) = TextBox9
        reportItemBaseArray(3) = TextBox10
        reportItemBaseArray(4) = TextBox11
        reportItemBaseArray(5) = TextBox12
        reportItemBaseArray(6) = TextBox13
        reportItemBaseArray(7) = TextBox15
        reportItemBaseArray(8) = TextBox16
        reportItemBaseArray(9) = TextBox18
        reportItemBaseArray(10) = TextBox23
        reportItemBaseArray(11) = TextBox24
        reportItemBaseArray(12) = TextBox25
        reportItemBaseArray(13) = TextBox27
        reportItemBaseArray(14) = TextBox30
        reportItemBaseArray(15) = TextBox28
        reportItemBaseArray(16) = TextBox29
        reportItemBaseArray(17) = TextBox31
        reportItemBaseArray(18) = TextBox32
        reportItemBaseArray(19) = TextBox33
        reportItemBaseArray(20) = TextBox34
        reportItemBaseArray(21) = TextBox35
        reportItemBaseArray(22) = TextBox37
        reportItemBaseArray(23) = TextBox38
        reportItemBaseArray(24) = TextBox39
        reportItemBaseArray(25) = TextBox40
        reportItemBaseArray(26) = TextBox41
        reportItemBaseArray(27) = TextBox42
        reportItemBaseArray(28) = TextBox53
        itemCollection3.AddRange(reportItemBaseArray)
        Dim tableItem2 As Telerik.Reporting.Table = Table1
        tableItem2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.21750770509243011R))
        Table1.Name = "Table1"
        group29.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group29.Name = "DetailGroup"
        Table1.RowGroups.Add(group29)
        Dim tableItem3 As Telerik.Reporting.Table = Table1
        tableItem3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98000144958496R), Telerik.Reporting.Drawing.Unit.Cm(3.749999761581421R))
        TextBox7.CanGrow = False
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Dim conditionalFormatting2 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox7.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(0) {}
        formattingRuleArray(0) = formattingRule2
        conditionalFormatting2.AddRange(formattingRuleArray)
        TextBox7.Name = "TextBox7"
        Dim textItem40 As Telerik.Reporting.TextBox = TextBox7
        textItem40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox7.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox7.Style.Color = System.Drawing.Color.Black
        TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox7.Value = "= Fields.NumAluno"
        TextBox8.CanGrow = False
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Dim conditionalFormatting15 As Telerik.Reporting.Drawing.ConditionalFormatting = TextBox8.ConditionalFormatting
        formattingRuleArray = New Telerik.Reporting.Drawing.FormattingRule(0) {}
        formattingRuleArray(0) = formattingRule3
        conditionalFormatting15.AddRange(formattingRuleArray)
        TextBox8.Name = "TextBox8"
        Dim textItem41 As Telerik.Reporting.TextBox = TextBox8
        textItem41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox8.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox8.Style.Color = System.Drawing.Color.Black
        TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox8.Value = "= Fields.NomeAluno"
        TextBox9.Angle = 0R
        TextBox9.CanGrow = False
    End Sub
End Class
End Namespace
