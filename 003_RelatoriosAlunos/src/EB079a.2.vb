Imports MilaLia.Core
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim FormattingRule20 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule21 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule22 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule23 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule24 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule25 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule26 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule27 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule28 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule29 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule30 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule31 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule32 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule33 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule34 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule35 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule36 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule37 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule38 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule39 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule40 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule41 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule42 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule43 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule44 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule45 As New Telerik.Reporting.Drawing.FormattingRule()
        Me.txtAbcense217.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense217.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense217.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense217.StyleName = ""
        Me.TextBox218.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N10"))
        Me.TextBox218.CanGrow = False
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule20.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule20.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule20.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule20.Style.Color = System.Drawing.Color.Navy
        FormattingRule20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule21.Style.Color = System.Drawing.Color.Navy
        FormattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule20, FormattingRule21})
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox218.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox218.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox218.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.Color = System.Drawing.Color.Black
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox218.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.StyleName = ""
        Me.TextBox219.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CFinalCompCientifica"))
        Me.TextBox219.CanGrow = False
        FormattingRule22.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule22.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule22.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule22.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule22.Style.Color = System.Drawing.Color.Navy
        FormattingRule22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule23.Style.Color = System.Drawing.Color.Navy
        FormattingRule23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule22, FormattingRule23})
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox219.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox219.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox219.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.Color = System.Drawing.Color.Black
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox219.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.StyleName = ""
        Me.txtAbcense242.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F11"))
        Me.txtAbcense242.CanGrow = False
        FormattingRule24.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule24.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule24.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule24.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule24.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule24.Style.Color = System.Drawing.Color.Navy
        FormattingRule24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule25.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule25.Style.Color = System.Drawing.Color.Navy
        FormattingRule25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense242.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule24, FormattingRule25})
        Me.txtAbcense242.Name = "txtAbcense242"
        Me.txtAbcense242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense242.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense242.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense242.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAbcense242.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense242.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense242.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense242.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense242.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txtAbcense242.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense242.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense242.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense242.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense242.StyleName = ""
        Me.txtAbcense224.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R11"))
        Me.txtAbcense224.CanGrow = False
        FormattingRule26.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule26.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule26.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule26.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule26.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule26.Style.Color = System.Drawing.Color.Navy
        FormattingRule26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule27.Style.Color = System.Drawing.Color.Navy
        FormattingRule27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense224.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule26, FormattingRule27})
        Me.txtAbcense224.Name = "txtAbcense224"
        Me.txtAbcense224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense224.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense224.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense224.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAbcense224.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense224.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense224.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense224.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense224.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txtAbcense224.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense224.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense224.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense224.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense224.StyleName = ""
        Me.TextBox230.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N11"))
        Me.TextBox230.CanGrow = False
        FormattingRule28.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule28.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule28.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule28.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule28.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule28.Style.Color = System.Drawing.Color.Navy
        FormattingRule28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule29.Style.Color = System.Drawing.Color.Navy
        FormattingRule29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule28, FormattingRule29})
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox230.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox230.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox230.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.Color = System.Drawing.Color.Black
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox230.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox230.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.StyleName = ""
        Me.txtAbcense235.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F12"))
        Me.txtAbcense235.CanGrow = False
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule30.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule30.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule30.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule30.Style.Color = System.Drawing.Color.Navy
        FormattingRule30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule31.Style.Color = System.Drawing.Color.Navy
        FormattingRule31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense235.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule30, FormattingRule31})
        Me.txtAbcense235.Name = "txtAbcense235"
        Me.txtAbcense235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense235.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense235.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense235.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAbcense235.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense235.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense235.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense235.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense235.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txtAbcense235.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense235.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense235.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense235.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense235.StyleName = ""
        Me.txtAbcense240.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R12"))
        Me.txtAbcense240.CanGrow = False
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule32.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule32.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule32.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule32.Style.Color = System.Drawing.Color.Navy
        FormattingRule32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule33.Style.Color = System.Drawing.Color.Navy
        FormattingRule33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense240.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule32, FormattingRule33})
        Me.txtAbcense240.Name = "txtAbcense240"
        Me.txtAbcense240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense240.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense240.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense240.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAbcense240.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense240.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense240.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense240.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense240.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txtAbcense240.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense240.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense240.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense240.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense240.StyleName = ""
        Me.TextBox244.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N12"))
        Me.TextBox244.CanGrow = False
        FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule34.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule34.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule34.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule34.Style.Color = System.Drawing.Color.Navy
        FormattingRule34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule35.Style.Color = System.Drawing.Color.Navy
        FormattingRule35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34, FormattingRule35})
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox244.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox244.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox244.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.Color = System.Drawing.Color.Black
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox244.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox244.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.StyleName = ""
        Me.txtAbcense245.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F13"))
        Me.txtAbcense245.CanGrow = False
        FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule36.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule36.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule36.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule36.Style.Color = System.Drawing.Color.Navy
        FormattingRule36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule37.Style.Color = System.Drawing.Color.Navy
        FormattingRule37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense245.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule36, FormattingRule37})
        Me.txtAbcense245.Name = "txtAbcense245"
        Me.txtAbcense245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense245.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense245.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense245.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAbcense245.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense245.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense245.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense245.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txtAbcense245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense245.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense245.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense245.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense245.StyleName = ""
        Me.txtAbcense246.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R13"))
        Me.txtAbcense246.CanGrow = False
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule38.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule38.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule38.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule38.Style.Color = System.Drawing.Color.Navy
        FormattingRule38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule39.Style.Color = System.Drawing.Color.Navy
        FormattingRule39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense246.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule38, FormattingRule39})
        Me.txtAbcense246.Name = "txtAbcense246"
        Me.txtAbcense246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense246.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense246.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense246.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAbcense246.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense246.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense246.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense246.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense246.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txtAbcense246.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense246.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense246.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense246.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense246.StyleName = ""
        Me.TextBox248.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.N13"))
        Me.TextBox248.CanGrow = False
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule40.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule40.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule40.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule40.Style.Color = System.Drawing.Color.Navy
        FormattingRule40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule41.Style.Color = System.Drawing.Color.Navy
        FormattingRule41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule40, FormattingRule41})
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.TextBox248.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox248.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox248.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.Color = System.Drawing.Color.Black
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox248.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox248.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.StyleName = ""
        Me.txtAbcense249.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.F14"))
        Me.txtAbcense249.CanGrow = False
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule42.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule42.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule42.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule42.Style.Color = System.Drawing.Color.Navy
        FormattingRule42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule43.Style.Color = System.Drawing.Color.Navy
        FormattingRule43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense249.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42, FormattingRule43})
        Me.txtAbcense249.Name = "txtAbcense249"
        Me.txtAbcense249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R))
        Me.txtAbcense249.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense249.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense249.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAbcense249.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense249.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense249.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense249.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense249.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txtAbcense249.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense249.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtAbcense249.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense249.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAbcense249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense249.StyleName = ""
        Me.txtAbcense250.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.R14"))
        Me.txtAbcense250.CanGrow = False
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule44.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule44.Style.BorderColor.[Default] = System.Drawing.Color.White
        FormattingRule44.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule44.Style.Color = System.Drawing.Color.Navy
        FormattingRule44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule45.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule45.Style.Color = System.Drawing.Color.Navy
        FormattingRule45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense250.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule44, FormattingRule45})
        Me.txtAbcense250.Name = "txtAbcense250"
        Me.txtAbcense250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000003933906555R))
        Me.txtAbcense250.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAbcense250.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense250.Style.BorderColor.[Default] = System.Drawing.Color.Silver
    End Sub
End Class
End Namespace
