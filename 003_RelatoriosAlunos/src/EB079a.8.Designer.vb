Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report


    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart9()
        Dim FormattingRule131 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule132 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule133 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule134 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule135 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule136 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule137 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule138 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule139 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule140 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule141 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule142 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule143 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule144 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule145 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule146 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule147 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule148 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule149 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule150 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule151 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule152 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule153 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule154 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule155 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule156 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'txtAbcense250
        '
        Me.txtAbcense250.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense250.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense250.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense250.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense250.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense250.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense250.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense250.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense250.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense250.StyleName = ""
        '
        'TextBox252
        '
        Me.TextBox252.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N14"))
        Me.TextBox252.CanGrow = False
        FormattingRule131.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule131.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule131.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule131.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule131.Style.Color = System.Drawing.Color.Navy
        FormattingRule131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule132.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule132.Style.Color = System.Drawing.Color.Navy
        FormattingRule132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox252.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule131, FormattingRule132})
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.TextBox252.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox252.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox252.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.Color = System.Drawing.Color.Black
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox252.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox252.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox252.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox252.StyleName = ""
        '
        'txtAbcense253
        '
        Me.txtAbcense253.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F15"))
        Me.txtAbcense253.CanGrow = False
        FormattingRule133.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule133.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule133.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule133.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule133.Style.Color = System.Drawing.Color.Navy
        FormattingRule133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule134.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule134.Style.Color = System.Drawing.Color.Navy
        FormattingRule134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense253.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule133, FormattingRule134})
        Me.txtAbcense253.Name = "txtAbcense253"
        Me.txtAbcense253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense253.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense253.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense253.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense253.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense253.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense253.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense253.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense253.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense253.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense253.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense253.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense253.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense253.StyleName = ""
        '
        'txtAbcense254
        '
        Me.txtAbcense254.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R15"))
        Me.txtAbcense254.CanGrow = False
        FormattingRule135.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule135.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule135.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule135.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule135.Style.Color = System.Drawing.Color.Navy
        FormattingRule135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule136.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule136.Style.Color = System.Drawing.Color.Navy
        FormattingRule136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense254.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule135, FormattingRule136})
        Me.txtAbcense254.Name = "txtAbcense254"
        Me.txtAbcense254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense254.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense254.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense254.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense254.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense254.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense254.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense254.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense254.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense254.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense254.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense254.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense254.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense254.StyleName = ""
        '
        'TextBox256
        '
        Me.TextBox256.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N15"))
        Me.TextBox256.CanGrow = False
        FormattingRule137.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule137.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule137.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule137.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule137.Style.Color = System.Drawing.Color.Navy
        FormattingRule137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule138.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule138.Style.Color = System.Drawing.Color.Navy
        FormattingRule138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule137, FormattingRule138})
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox256.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox256.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox256.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.Color = System.Drawing.Color.Black
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox256.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox256.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.StyleName = ""
        '
        'txtAbcense257
        '
        Me.txtAbcense257.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F16"))
        Me.txtAbcense257.CanGrow = False
        FormattingRule139.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule139.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule139.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule139.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule139.Style.Color = System.Drawing.Color.Navy
        FormattingRule139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule140.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule140.Style.Color = System.Drawing.Color.Navy
        FormattingRule140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense257.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule139, FormattingRule140})
        Me.txtAbcense257.Name = "txtAbcense257"
        Me.txtAbcense257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense257.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense257.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense257.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense257.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense257.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense257.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense257.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense257.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense257.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense257.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense257.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense257.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense257.StyleName = ""
        '
        'txtAbcense258
        '
        Me.txtAbcense258.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R16"))
        Me.txtAbcense258.CanGrow = False
        FormattingRule141.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule141.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule141.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule141.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule141.Style.Color = System.Drawing.Color.Navy
        FormattingRule141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule142.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule142.Style.Color = System.Drawing.Color.Navy
        FormattingRule142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense258.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule141, FormattingRule142})
        Me.txtAbcense258.Name = "txtAbcense258"
        Me.txtAbcense258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense258.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense258.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense258.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense258.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense258.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense258.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense258.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense258.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense258.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense258.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense258.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense258.StyleName = ""
        '
        'TextBox260
        '
        Me.TextBox260.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N16"))
        Me.TextBox260.CanGrow = False
        FormattingRule143.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule143.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule143.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule143.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule143.Style.Color = System.Drawing.Color.Navy
        FormattingRule143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule144.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule144.Style.Color = System.Drawing.Color.Navy
        FormattingRule144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule143, FormattingRule144})
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox260.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox260.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.Color = System.Drawing.Color.Black
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox260.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox260.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.StyleName = ""
        '
        'txtAbcense261
        '
        Me.txtAbcense261.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F17"))
        Me.txtAbcense261.CanGrow = False
        FormattingRule145.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule145.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule145.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule145.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule145.Style.Color = System.Drawing.Color.Navy
        FormattingRule145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule146.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule146.Style.Color = System.Drawing.Color.Navy
        FormattingRule146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense261.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule145, FormattingRule146})
        Me.txtAbcense261.Name = "txtAbcense261"
        Me.txtAbcense261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense261.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense261.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense261.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense261.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense261.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense261.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense261.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense261.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense261.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense261.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense261.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense261.StyleName = ""
        '
        'txtAbcense262
        '
        Me.txtAbcense262.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R17"))
        Me.txtAbcense262.CanGrow = False
        FormattingRule147.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule147.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule147.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule147.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule147.Style.Color = System.Drawing.Color.Navy
        FormattingRule147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule148.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule148.Style.Color = System.Drawing.Color.Navy
        FormattingRule148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense262.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule147, FormattingRule148})
        Me.txtAbcense262.Name = "txtAbcense262"
        Me.txtAbcense262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense262.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense262.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense262.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense262.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense262.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense262.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense262.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense262.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense262.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense262.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense262.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense262.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense262.StyleName = ""
        '
        'TextBox264
        '
        Me.TextBox264.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N17"))
        Me.TextBox264.CanGrow = False
        FormattingRule149.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule149.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule149.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule149.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule149.Style.Color = System.Drawing.Color.Navy
        FormattingRule149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule150.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule150.Style.Color = System.Drawing.Color.Navy
        FormattingRule150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule149, FormattingRule150})
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.TextBox264.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox264.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.Color = System.Drawing.Color.Black
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox264.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox264.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.StyleName = ""
        '
        'TextBox265
        '
        Me.TextBox265.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CFinalCompTecnologica"))
        Me.TextBox265.CanGrow = False
        FormattingRule151.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule151.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule151.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule151.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule151.Style.Color = System.Drawing.Color.Navy
        FormattingRule151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule152.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule152.Style.Color = System.Drawing.Color.Navy
        FormattingRule152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule151, FormattingRule152})
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox265.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox265.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox265.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox265.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox265.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox265.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox265.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox265.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.Color = System.Drawing.Color.Black
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox265.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox265.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.StyleName = ""
        '
        'txtAbcense277
        '
        Me.txtAbcense277.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F18"))
        Me.txtAbcense277.CanGrow = False
        FormattingRule153.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule153.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule153.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule153.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule153.Style.Color = System.Drawing.Color.Navy
        FormattingRule153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule154.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule154.Style.Color = System.Drawing.Color.Navy
        FormattingRule154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense277.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule153, FormattingRule154})
        Me.txtAbcense277.Name = "txtAbcense277"
        Me.txtAbcense277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense277.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense277.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense277.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense277.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense277.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense277.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense277.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense277.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense277.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense277.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense277.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense277.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense277.StyleName = ""
        '
        'txtAbcense270
        '
        Me.txtAbcense270.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R18"))
        Me.txtAbcense270.CanGrow = False
        FormattingRule155.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule155.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule155.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule155.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule155.Style.Color = System.Drawing.Color.Navy
        FormattingRule155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule156.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule156.Style.Color = System.Drawing.Color.Navy
        FormattingRule156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense270.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule155, FormattingRule156})
        Me.txtAbcense270.Name = "txtAbcense270"
        Me.txtAbcense270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
    End Sub

End Class
End Namespace
