Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart6()
    Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
    Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Dim formattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
    Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox138, Me.TextBox140, Me.TextBox155, Me.TextBox126, Me.TextBox125, Me.TextBox124, Me.TextBox123, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox118, Me.TextBox163, Me.TextBox153, Me.TextBox158, Me.TextBox162, Me.TextBox107, Me.TextBox166, Me.TextBox169, Me.TextBox173, Me.TextBox177, Me.TextBox181, Me.TextBox227, Me.TextBox231, Me.TextBox40, Me.TextBox14, Me.TextBox24, Me.TextBox39, Me.TextBox44, Me.TextBox45, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox53, Me.TextBox55, Me.TextBox56, Me.TextBox99, Me.TextBox101, Me.TextBox105, Me.TextBox50, Me.TextBox51, Me.TextBox57, Me.TextBox59, Me.TextBox60, Me.TextBox63, Me.TextBox35, Me.TextBox143, Me.TextBox137, Me.TextBox11, Me.TextBox12, Me.TextBox20, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox144, Me.TextBox139, Me.TextBox141, Me.TextBox142, Me.TextBox145, Me.TextBox146, Me.TextBox62, Me.TextBox149, Me.TextBox151, Me.TextBox154, Me.TextBox150, Me.TextBox156, Me.TextBox152, Me.TextBox157, Me.TextBox61, Me.TextBox161, Me.TextBox167, Me.TextBox176, Me.TextBox170, Me.TextBox168, Me.TextBox171, Me.TextBox172, Me.TextBox43, Me.TextBox58, Me.TextBox15, Me.TextBox36, Me.TextBox78, Me.TextBox80, Me.TextBox82, Me.TextBox84, Me.TextBox41, Me.TextBox52, Me.TextBox9, Me.TextBox10, Me.TextBox13, Me.TextBox23, Me.TextBox38, Me.TextBox42, Me.TextBox46, Me.TextBox54, Me.TextBox22, Me.TextBox37, Me.TextBox79, Me.TextBox81, Me.TextBox83, Me.TextBox85, Me.TextBox29, Me.TextBox91, Me.TextBox8, Me.TextBox16})
    Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.Table1.Name = "Table1"
    tableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
    tableGroup2.Name = "detailTableGroup"
    Me.Table1.RowGroups.Add(tableGroup2)
    Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R))
    '
    'TextBox138
    '
    formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule3.Style.Color = System.Drawing.Color.Navy
    formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule4.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox138.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
    Me.TextBox138.Name = "TextBox138"
    Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0807646512985229R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox138.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox138.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox138.Style.Font.Name = "Arial"
    Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox138.Value = "=Fields.NMatricula"
    '
    'TextBox140
    '
    formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule5.Style.Color = System.Drawing.Color.Navy
    formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule6.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox140.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
    Me.TextBox140.Name = "TextBox140"
    Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6775112152099609R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox140.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox140.Style.Font.Name = "Arial"
    Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox140.Value = "=Fields.Nome"
    '
    'TextBox155
    '
    formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule7.Style.Color = System.Drawing.Color.Navy
    formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule8.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox155.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7, formattingRule8})
    Me.TextBox155.Name = "TextBox155"
    Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox155.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox155.Style.Font.Name = "Arial"
    Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox155.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox155.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox155.Value = "= Fields.AL1"
    '
    'TextBox126
    '
    formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule9.Style.Color = System.Drawing.Color.Navy
    formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule10.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox126.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9, formattingRule10})
    Me.TextBox126.Name = "TextBox126"
    Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox126.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox126.Style.Color = System.Drawing.Color.Black
    Me.TextBox126.Style.Font.Name = "Arial"
    Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox126.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox126.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox126.Value = "= Fields.FJ1"
    '
    'TextBox125
    '
    formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule11.Style.Color = System.Drawing.Color.Navy
    formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule12.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox125.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11, formattingRule12})
    Me.TextBox125.Name = "TextBox125"
    Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox125.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox125.Style.Color = System.Drawing.Color.Black
    Me.TextBox125.Style.Font.Name = "Arial"
    Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox125.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox125.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox125.Value = "= Fields.FI1"
    '
    'TextBox124
    '
    formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule13.Style.Color = System.Drawing.Color.Navy
    formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule14.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule14.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox124.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
    Me.TextBox124.Name = "TextBox124"
    Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox124.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox124.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox124.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox124.Style.Color = System.Drawing.Color.Black
    Me.TextBox124.Style.Font.Name = "Arial"
    Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox124.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox124.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox124.Value = "= Fields.CF1"
    '
    'TextBox123
    '
    formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule15.Style.Color = System.Drawing.Color.Navy
    formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule16.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule16.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox123.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15, formattingRule16})
    Me.TextBox123.Name = "TextBox123"
    Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox123.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox123.Style.Color = System.Drawing.Color.Black
    Me.TextBox123.Style.Font.Name = "Arial"
    Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox123.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox123.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox123.Value = "= Fields.CIF1"
    '
    'TextBox113
    '
    formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule1.Style.Color = System.Drawing.Color.Navy
    formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox113.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
    Me.TextBox113.Name = "TextBox113"
    Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox113.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox113.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox113.Style.Color = System.Drawing.Color.Black
    Me.TextBox113.Style.Font.Name = "Arial"
    Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox113.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox113.Value = "= Fields.FJ2"
    '
    'TextBox114
    '
    formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule17.Style.Color = System.Drawing.Color.Navy
    formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule18.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule18.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox114.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17, formattingRule18})
    Me.TextBox114.Name = "TextBox114"
    Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox114.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox114.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox114.Style.Color = System.Drawing.Color.Black
    Me.TextBox114.Style.Font.Name = "Arial"
    Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox114.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox114.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox114.Value = "= Fields.FI2"
    '
    'TextBox115
    '
    formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule19.Style.Color = System.Drawing.Color.Navy
    formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule20.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule20.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox115.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19, formattingRule20})
    Me.TextBox115.Name = "TextBox115"
    Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox115.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox115.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox115.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox115.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox115.Style.Color = System.Drawing.Color.Black
    Me.TextBox115.Style.Font.Name = "Arial"
    Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox115.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox115.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox115.Value = "= Fields.CF2"
    '
    'TextBox116
    '
    formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule21.Style.Color = System.Drawing.Color.Navy
    formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule22.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule22.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21, formattingRule22})
    Me.TextBox116.Name = "TextBox116"
    Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox116.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox116.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox116.Style.Color = System.Drawing.Color.Black
    Me.TextBox116.Style.Font.Name = "Arial"
    Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox116.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox116.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox116.Value = "= Fields.CIF2"
    '
    'TextBox118
    '
    formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule23.Style.Color = System.Drawing.Color.Navy
    formattingRule24.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule24.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule24.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox118.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule24})
    Me.TextBox118.Name = "TextBox118"
    Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox118.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox118.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox118.Style.Color = System.Drawing.Color.Black
    Me.TextBox118.Style.Font.Name = "Arial"
    Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox118.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox118.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox118.Value = "= Fields.AL2"
    '
    'TextBox163
    '
    formattingRule25.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule25.Style.Color = System.Drawing.Color.Navy
    formattingRule26.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule26.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule26.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox163.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule25, formattingRule26})
    Me.TextBox163.Name = "TextBox163"
    Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox163.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox163.Style.Color = System.Drawing.Color.Black
    Me.TextBox163.Style.Font.Name = "Arial"
    Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox163.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox163.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox163.Value = "= Fields.FJ3"
    '
    'TextBox153
    '
    formattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule27.Style.Color = System.Drawing.Color.Navy
    formattingRule28.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule28.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule28.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox153.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule27, formattingRule28})
    Me.TextBox153.Name = "TextBox153"
    Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox153.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox153.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox153.Style.Color = System.Drawing.Color.Black
    Me.TextBox153.Style.Font.Name = "Arial"
    Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox153.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox153.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox153.Value = "= Fields.FI3"
    '
    'TextBox158
    '
    formattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule29.Style.Color = System.Drawing.Color.Navy
    formattingRule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule30.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule30.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox158.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule29, formattingRule30})
    Me.TextBox158.Name = "TextBox158"
    Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox158.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox158.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox158.Style.Color = System.Drawing.Color.Black
    Me.TextBox158.Style.Font.Name = "Arial"
    Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox158.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox158.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox158.Value = "= Fields.CF3"
    '
    'TextBox162
    '
    formattingRule31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule31.Style.Color = System.Drawing.Color.Navy
    formattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule32.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule32.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox162.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule31, formattingRule32})
    Me.TextBox162.Name = "TextBox162"
    Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox162.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox162.Style.Color = System.Drawing.Color.Black
    Me.TextBox162.Style.Font.Name = "Arial"
    Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox162.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox162.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox162.Value = "= Fields.CIF3"
    '
    'TextBox107
    '
    formattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule33.Style.Color = System.Drawing.Color.Navy
    formattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule34.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule34.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox107.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule33, formattingRule34})
    Me.TextBox107.Name = "TextBox107"
    Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox107.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox107.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox107.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox107.Style.Color = System.Drawing.Color.Black
    Me.TextBox107.Style.Font.Name = "Arial"
    Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox107.Value = "= Fields.AL3"
    '
    'TextBox166
    '
    formattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
    formattingRule35.Style.Color = System.Drawing.Color.Navy
    formattingRule36.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
    formattingRule36.Style.BorderColor.Top = System.Drawing.Color.Silver
    formattingRule36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    formattingRule36.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox166.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule35, formattingRule36})
    Me.TextBox166.Name = "TextBox166"
    Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
    Me.TextBox166.Style.BackgroundColor = System.Drawing.Color.Transparent
    Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.LightGray
    Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox166.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    Me.TextBox166.Style.Color = System.Drawing.Color.Black
    Me.TextBox166.Style.Font.Name = "Arial"
    Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)

    End Sub
End Class
End Namespace
