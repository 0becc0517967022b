Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart10()
        Dim FormattingRule71 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule72 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule73 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule74 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule75 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule76 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule77 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule78 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule79 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule80 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule81 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule82 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule83 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule84 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule85 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule86 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule87 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule88 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule89 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule90 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule15 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'txtAbcense270
        '
        Me.txtAbcense270.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense270.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense270.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense270.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense270.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense270.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense270.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense270.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense270.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense270.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense270.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense270.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense270.StyleName = ""
        '
        'TextBox276
        '
        Me.TextBox276.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N18"))
        Me.TextBox276.CanGrow = False
        FormattingRule71.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule71.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule71.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule71.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule71.Style.Color = System.Drawing.Color.Navy
        FormattingRule71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule72.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule72.Style.Color = System.Drawing.Color.Navy
        FormattingRule72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule71, FormattingRule72})
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox276.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox276.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.Color = System.Drawing.Color.Black
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox276.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox276.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.StyleName = ""
        '
        'txtAbcense278
        '
        Me.txtAbcense278.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F19"))
        Me.txtAbcense278.CanGrow = False
        FormattingRule73.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule73.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule73.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule73.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule73.Style.Color = System.Drawing.Color.Navy
        FormattingRule73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule74.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule74.Style.Color = System.Drawing.Color.Navy
        FormattingRule74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense278.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule73, FormattingRule74})
        Me.txtAbcense278.Name = "txtAbcense278"
        Me.txtAbcense278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense278.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense278.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense278.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense278.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense278.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense278.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense278.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense278.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense278.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense278.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense278.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense278.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense278.StyleName = ""
        '
        'txtAbcense281
        '
        Me.txtAbcense281.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R19"))
        Me.txtAbcense281.CanGrow = False
        FormattingRule75.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule75.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule75.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule75.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule75.Style.Color = System.Drawing.Color.Navy
        FormattingRule75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule76.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule76.Style.Color = System.Drawing.Color.Navy
        FormattingRule76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense281.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule75, FormattingRule76})
        Me.txtAbcense281.Name = "txtAbcense281"
        Me.txtAbcense281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense281.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense281.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense281.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense281.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense281.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense281.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense281.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense281.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense281.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense281.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense281.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense281.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense281.StyleName = ""
        '
        'TextBox282
        '
        Me.TextBox282.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N19"))
        Me.TextBox282.CanGrow = False
        FormattingRule77.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule77.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule77.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule77.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule77.Style.Color = System.Drawing.Color.Navy
        FormattingRule77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule78.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule78.Style.Color = System.Drawing.Color.Navy
        FormattingRule78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule77, FormattingRule78})
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox282.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox282.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.Color = System.Drawing.Color.Black
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox282.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox282.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.StyleName = ""
        '
        'TextBox283
        '
        Me.TextBox283.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CFinalCompPratica"))
        Me.TextBox283.CanGrow = False
        FormattingRule79.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule79.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule79.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule79.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule79.Style.Color = System.Drawing.Color.Navy
        FormattingRule79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule80.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule80.Style.Color = System.Drawing.Color.Navy
        FormattingRule80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule79, FormattingRule80})
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox283.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox283.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox283.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.Color = System.Drawing.Color.Black
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox283.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox283.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.StyleName = ""
        '
        'TextBox293
        '
        Me.TextBox293.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CFinalCurso"))
        Me.TextBox293.CanGrow = False
        FormattingRule81.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule81.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule81.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule81.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule81.Style.Color = System.Drawing.Color.Navy
        FormattingRule81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule82.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule82.Style.Color = System.Drawing.Color.Navy
        FormattingRule82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule81, FormattingRule82})
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox293.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox293.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox293.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox293.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox293.Style.Color = System.Drawing.Color.Black
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox293.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox293.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.StyleName = ""
        '
        'TextBox292
        '
        Me.TextBox292.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Averbamentos"))
        Me.TextBox292.CanGrow = False
        FormattingRule83.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule83.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule83.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule83.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule83.Style.Color = System.Drawing.Color.Navy
        FormattingRule83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule84.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule84.Style.Color = System.Drawing.Color.Navy
        FormattingRule84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule83, FormattingRule84})
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox292.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox292.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.Color = System.Drawing.Color.Black
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox292.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox292.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox292.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.StyleName = ""
        Me.TextBox292.Value = ""
        '
        'TextBox294
        '
        Me.TextBox294.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.NumProc"))
        Me.TextBox294.CanGrow = False
        FormattingRule85.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule85.Style.Color = System.Drawing.Color.Navy
        FormattingRule85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule86.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule86.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule86.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule86.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule86.Style.BorderColor.Right = System.Drawing.Color.Silver
        FormattingRule86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule86.Style.Color = System.Drawing.Color.Navy
        FormattingRule86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule85, FormattingRule86})
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox294.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox294.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox294.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox294.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox294.Style.Color = System.Drawing.Color.Black
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox294.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox294.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.StyleName = ""
        Me.TextBox294.Value = ""
        '
        'ObjectDataSource2
        '
        Me.ObjectDataSource2.DataSource = GetType(EB079a.Formula)
        Me.ObjectDataSource2.Name = "ObjectDataSource2"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB079a.Configuracao)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSecretario, Me.txtTituloSecretario, Me.TextBox144, Me.txtIDRelatorio, Me.TextBox142, Me.txtOrgaoGestao, Me.txtTituloDocente, Me.txtDT, Me.txtNomeOrgaoGestao, Me.htmlLegenda})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtSecretario
        '
        FormattingRule87.Filters.Add(New Telerik.Reporting.Filter("= Fields.EscondeSecretario", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule87.Style.Visible = False
        Me.txtSecretario.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule87})
        Me.txtSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.txtSecretario.Name = "txtSecretario"
        Me.txtSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.txtSecretario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtSecretario.Value = ""
        '
        'txtTituloSecretario
        '
        Me.txtTituloSecretario.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule87})
        Me.txtTituloSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R))
        Me.txtTituloSecretario.Name = "txtTituloSecretario"
        Me.txtTituloSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtTituloSecretario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloSecretario.Value = ""
        '
        'TextBox144
        '
        FormattingRule88.Filters.Add(New Telerik.Reporting.Filter("= Fields.EscondeData", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule88.Style.Visible = False
        Me.TextBox144.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule88})
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox144.Value = "_____/_____/_____"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.CanShrink = False
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.5099999904632568R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Value = ""
        '
        'TextBox142
        '
        Me.TextBox142.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule88})
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.3499999940395355R))
        Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox142.Value = "Data Reunião"
        '
        'txtOrgaoGestao
        '
        FormattingRule89.Filters.Add(New Telerik.Reporting.Filter("= Fields.EscondeDiretor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule89.Style.Visible = False
        Me.txtOrgaoGestao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule89})
        Me.txtOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R))
        Me.txtOrgaoGestao.Name = "txtOrgaoGestao"
        Me.txtOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.8000004291534424R))
        Me.txtOrgaoGestao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtOrgaoGestao.Value = ""
        '
        'txtTituloDocente
        '
        FormattingRule90.Filters.Add(New Telerik.Reporting.Filter("= Fields.EscondeDT", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule90.Style.Visible = False
        Me.txtTituloDocente.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule90})
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.8000004291534424R))
        Me.txtTituloDocente.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloDocente.Value = ""
        '
        'txtDT
        '
        Me.txtDT.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule90})
        Me.txtDT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.txtDT.Name = "txtDT"
        Me.txtDT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R))
        Me.txtDT.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDT.Value = ""
        '
        'txtNomeOrgaoGestao
        '
        Me.txtNomeOrgaoGestao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule89})
        Me.txtNomeOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.txtNomeOrgaoGestao.Name = "txtNomeOrgaoGestao"
        Me.txtNomeOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R))
        Me.txtNomeOrgaoGestao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNomeOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtNomeOrgaoGestao.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.46044856309890747R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAlunos})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtAlunos
        '
        Me.txtAlunos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.07000000029802322R))
        Me.txtAlunos.Name = "txtAlunos"
        Me.txtAlunos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.39044854044914246R))
        Me.txtAlunos.Style.Color = System.Drawing.Color.Gray
        Me.txtAlunos.Style.Font.Bold = True
        Me.txtAlunos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAlunos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAlunos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAlunos.Value = "Alunos - {0}"
        '
        'EB079a
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB079a"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule15.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule15})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
