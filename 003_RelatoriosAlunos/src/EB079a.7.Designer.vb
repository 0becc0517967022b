Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart7()
        Dim FormattingRule263 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule264 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule265 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule266 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule267 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule268 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule269 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule270 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule271 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule272 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule273 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule274 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule275 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule276 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule277 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule278 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule279 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule280 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule281 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule282 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule283 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule284 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule285 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule286 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule287 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule288 As New Telerik.Reporting.Drawing.FormattingRule()
        Me.txtAbcense180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense180.StyleName = ""
        Me.TextBox181.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N6"))
        Me.TextBox181.CanGrow = False
        FormattingRule263.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule263.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule263.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule263.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule263.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule263.Style.Color = System.Drawing.Color.Navy
        FormattingRule263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule264.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule264.Style.Color = System.Drawing.Color.Navy
        FormattingRule264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule263, FormattingRule264})
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552!))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.Color = System.Drawing.Color.Black
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox181.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox181.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.StyleName = ""
        Me.txtAbcense183.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F7"))
        Me.txtAbcense183.CanGrow = False
        FormattingRule265.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule265.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule265.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule265.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule265.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule265.Style.Color = System.Drawing.Color.Navy
        FormattingRule265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule266.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule266.Style.Color = System.Drawing.Color.Navy
        FormattingRule266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense183.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule265, FormattingRule266})
        Me.txtAbcense183.Name = "txtAbcense183"
        Me.txtAbcense183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791!))
        Me.txtAbcense183.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense183.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense183.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense183.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense183.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense183.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense183.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense183.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txtAbcense183.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense183.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense183.StyleName = ""
        Me.txtAbcense184.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R7"))
        Me.txtAbcense184.CanGrow = False
        FormattingRule267.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule267.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule267.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule267.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule267.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule267.Style.Color = System.Drawing.Color.Navy
        FormattingRule267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule268.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule268.Style.Color = System.Drawing.Color.Navy
        FormattingRule268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense184.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule267, FormattingRule268})
        Me.txtAbcense184.Name = "txtAbcense184"
        Me.txtAbcense184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791!))
        Me.txtAbcense184.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense184.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense184.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense184.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense184.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense184.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense184.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense184.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txtAbcense184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense184.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense184.StyleName = ""
        Me.TextBox185.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N7"))
        Me.TextBox185.CanGrow = False
        FormattingRule269.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule269.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule269.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule269.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule269.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule269.Style.Color = System.Drawing.Color.Navy
        FormattingRule269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule270.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule270.Style.Color = System.Drawing.Color.Navy
        FormattingRule270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule269, FormattingRule270})
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552!))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox185.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox185.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.StyleName = ""
        Me.TextBox187.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CFinalCompSocioCultural"))
        Me.TextBox187.CanGrow = False
        FormattingRule271.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule271.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule271.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule271.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule271.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule271.Style.Color = System.Drawing.Color.Navy
        FormattingRule271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule272.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule272.Style.Color = System.Drawing.Color.Navy
        FormattingRule272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule271, FormattingRule272})
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761!), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552!))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox187.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox187.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox187.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.StyleName = ""
        Me.txtAbcense213.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F8"))
        Me.txtAbcense213.CanGrow = False
        FormattingRule273.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule273.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule273.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule273.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule273.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule273.Style.Color = System.Drawing.Color.Navy
        FormattingRule273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule274.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule274.Style.Color = System.Drawing.Color.Navy
        FormattingRule274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense213.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule273, FormattingRule274})
        Me.txtAbcense213.Name = "txtAbcense213"
        Me.txtAbcense213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791!))
        Me.txtAbcense213.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense213.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense213.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense213.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense213.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense213.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense213.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense213.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense213.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txtAbcense213.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense213.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense213.StyleName = ""
        Me.txtAbcense193.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R8"))
        Me.txtAbcense193.CanGrow = False
        FormattingRule275.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule275.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule275.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule275.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule275.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule275.Style.Color = System.Drawing.Color.Navy
        FormattingRule275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule276.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule276.Style.Color = System.Drawing.Color.Navy
        FormattingRule276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense193.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule275, FormattingRule276})
        Me.txtAbcense193.Name = "txtAbcense193"
        Me.txtAbcense193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552!))
        Me.txtAbcense193.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense193.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense193.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense193.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense193.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense193.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txtAbcense193.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense193.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense193.StyleName = ""
        Me.TextBox198.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N8"))
        Me.TextBox198.CanGrow = False
        FormattingRule277.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule277.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule277.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule277.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule277.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule277.Style.Color = System.Drawing.Color.Navy
        FormattingRule277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule278.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule278.Style.Color = System.Drawing.Color.Navy
        FormattingRule278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule277, FormattingRule278})
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791!))
        Me.TextBox198.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox198.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox198.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.Color = System.Drawing.Color.Black
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox198.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox198.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.StyleName = ""
        Me.txtAbcense204.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F9"))
        Me.txtAbcense204.CanGrow = False
        FormattingRule279.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule279.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule279.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule279.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule279.Style.Color = System.Drawing.Color.Navy
        FormattingRule279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule280.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule280.Style.Color = System.Drawing.Color.Navy
        FormattingRule280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense204.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule279, FormattingRule280})
        Me.txtAbcense204.Name = "txtAbcense204"
        Me.txtAbcense204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552!))
        Me.txtAbcense204.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense204.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense204.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense204.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense204.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense204.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense204.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense204.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense204.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txtAbcense204.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense204.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense204.StyleName = ""
        Me.txtAbcense209.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R9"))
        Me.txtAbcense209.CanGrow = False
        FormattingRule281.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule281.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule281.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule281.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule281.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule281.Style.Color = System.Drawing.Color.Navy
        FormattingRule281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule282.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule282.Style.Color = System.Drawing.Color.Navy
        FormattingRule282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense209.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule281, FormattingRule282})
        Me.txtAbcense209.Name = "txtAbcense209"
        Me.txtAbcense209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657!), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552!))
        Me.txtAbcense209.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense209.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense209.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense209.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense209.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense209.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense209.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense209.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txtAbcense209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense209.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense209.StyleName = ""
        Me.TextBox214.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N9"))
        Me.TextBox214.CanGrow = False
        FormattingRule283.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule283.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule283.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule283.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule283.Style.Color = System.Drawing.Color.Navy
        FormattingRule283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule284.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule284.Style.Color = System.Drawing.Color.Navy
        FormattingRule284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule283, FormattingRule284})
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000039339065552!))
        Me.TextBox214.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox214.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.Color = System.Drawing.Color.Black
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox214.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox214.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.StyleName = ""
        Me.txtAbcense216.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F10"))
        Me.txtAbcense216.CanGrow = False
        FormattingRule285.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule285.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule285.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule285.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule285.Style.Color = System.Drawing.Color.Navy
        FormattingRule285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule286.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule286.Style.Color = System.Drawing.Color.Navy
        FormattingRule286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense216.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule285, FormattingRule286})
        Me.txtAbcense216.Name = "txtAbcense216"
        Me.txtAbcense216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657!), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791!))
        Me.txtAbcense216.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense216.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense216.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense216.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense216.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense216.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense216.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense216.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense216.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txtAbcense216.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense216.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.txtAbcense216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense216.StyleName = ""
        Me.txtAbcense217.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R10"))
        Me.txtAbcense217.CanGrow = False
        FormattingRule287.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule287.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule287.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule287.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule287.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule287.Style.Color = System.Drawing.Color.Navy
        FormattingRule287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule288.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule288.Style.Color = System.Drawing.Color.Navy
        FormattingRule288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        FormattingRule288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense217.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule287, FormattingRule288})
        Me.txtAbcense217.Name = "txtAbcense217"
        Me.txtAbcense217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3!), Telerik.Reporting.Drawing.Unit.Cm(0.40000042319297791!))
        Me.txtAbcense217.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense217.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense217.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense217.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense217.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense217.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense217.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense217.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
    End Sub

End Class
End Namespace
