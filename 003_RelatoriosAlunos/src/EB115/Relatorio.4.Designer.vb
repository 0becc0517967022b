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
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna60", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule8.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox138.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7, formattingRule8})
        TextBox138.Name = "TextBox138"
        TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox139.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10, formattingRule7})
        TextBox139.Name = "TextBox139"
        TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox140.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18, formattingRule7})
        TextBox140.Name = "TextBox140"
        TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox141.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19, formattingRule7})
        TextBox141.Name = "TextBox141"
        TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox142.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20, formattingRule7})
        TextBox142.Name = "TextBox142"
        TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox143.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21, formattingRule7})
        TextBox143.Name = "TextBox143"
        TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox144.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule7})
        TextBox144.Name = "TextBox144"
        TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox145.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule7})
        TextBox145.Name = "TextBox145"
        TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox146.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule24, formattingRule7})
        TextBox146.Name = "TextBox146"
        TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox147.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule25, formattingRule7})
        TextBox147.Name = "TextBox147"
        TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox148.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26, formattingRule7})
        TextBox148.Name = "TextBox148"
        TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox149.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule27, formattingRule7})
        TextBox149.Name = "TextBox149"
        TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.9089505672454834R))
        TextBox166.Name = "TextBox166"
        TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.2717106342315674R))
        TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox166.Style.Color = System.Drawing.Color.Black
        TextBox166.Value = ""
        GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R)
        GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox4, TextBox3, TextBox6, TextBox5, TextBox43})
        GroupHeaderSection1.Name = "GroupHeaderSection1"
        GroupHeaderSection1.PrintOnEveryPage = True
        TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4166805669665337E-002R))
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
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
        TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.995208263397217R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox3.Style.Color = System.Drawing.Color.White
        TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox3.Value = "Disciplina"
        TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.979583263397217R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.99959659576416R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        TextBox6.Style.BackgroundColor = System.Drawing.Color.Transparent
        TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox6.Style.Color = System.Drawing.Color.Black
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = "= Fields.Disciplina"
        TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.923750102519989R))
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.699899911880493R), Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R))
        TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox5.Style.Color = System.Drawing.Color.Navy
        TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox5.Value = "{Fields.AnoLetivo}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{Fields.Ano} - {Field" & _
            "s.Turma}"
        TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(2.4166805669665337E-002R))
        TextBox43.Name = "TextBox43"
        TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.27229118347168R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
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
        GroupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(4.217308044433594R)
        GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox2, Table1})
        GroupFooterSection2.Name = "GroupFooterSection2"
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.9677083492279053R))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.24959957599639893R))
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
        Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox15, TextBox16, TextBox18, TextBox23, TextBox24, TextBox25, TextBox27, TextBox30, TextBox28, TextBox29, TextBox31, TextBox32, TextBox33, TextBox34, TextBox35, TextBox37, TextBox38, TextBox39, TextBox40, TextBox41, TextBox42, TextBox53})
        Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.21750770509243011R))
        Table1.Name = "Table1"
        group29.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group29.Name = "DetailGroup"
        Table1.RowGroups.Add(group29)
        Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98000144958496R), Telerik.Reporting.Drawing.Unit.Cm(3.749999761581421R))
        TextBox7.CanGrow = False
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        TextBox7.Name = "TextBox7"
        TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
        TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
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
