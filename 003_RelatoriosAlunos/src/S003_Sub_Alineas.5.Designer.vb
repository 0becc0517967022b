Namespace Relatorios.Alunos
Partial Class S003_Sub_Alineas
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"


    Private Sub InitializeComponentPart5()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group36 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule11.Style.BackgroundColor = System.Drawing.Color.LightGray
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("= ReportItem.parent.parent.DataObject.MostraLinhas", Telerik.Reporting.FilterOperator.Equal, "false"))
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "= ReportItem.parent.parent.DataObject.ListaDados.Count"))
        FormattingRule20.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        FormattingRule20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        FormattingRule20.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        FormattingRule21.Filters.Add(New Telerik.Reporting.Filter("= IIF(ReportItem.parent.parent.DataObject.MostraLinhas OR ReportItem.parent.parent.DataObject.ComSombreado, true, false)", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule21.Style.BorderColor.Bottom = System.Drawing.Color.LightGray
        FormattingRule21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        FormattingRule21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.949998140335083R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.NMatricula"
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.069999694824219R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox4.Style.Font.Name = "Arial"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.Nome"
        Me.TextBox471.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999380111694R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox471.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox471.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox471.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox471.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox471.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox471.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox471.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox471.Style.Color = System.Drawing.Color.Black
        Me.TextBox471.Style.Font.Name = "Arial"
        Me.TextBox471.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox471.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox471.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox471.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox471.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox471.TextWrap = False
        Me.TextBox471.Value = "= Fields.FJ1"
        Me.TextBox479.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox479.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox479.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox479.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox479.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox479.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox479.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox479.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox479.Style.Color = System.Drawing.Color.Black
        Me.TextBox479.Style.Font.Name = "Arial"
        Me.TextBox479.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox479.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox479.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox479.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox479.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox479.TextWrap = False
        Me.TextBox479.Value = "= Fields.FI1"
        Me.TextBox481.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox481.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox481.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox481.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox481.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox481.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox481.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox481.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox481.Style.Color = System.Drawing.Color.Black
        Me.TextBox481.Style.Font.Bold = True
        Me.TextBox481.Style.Font.Name = "Arial"
        Me.TextBox481.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox481.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox481.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox481.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox481.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox481.Value = "= Fields.CF1"
        Me.TextBox482.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001764297485R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox482.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox482.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox482.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox482.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox482.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox482.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox482.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox482.Style.Color = System.Drawing.Color.Black
        Me.TextBox482.Style.Font.Name = "Arial"
        Me.TextBox482.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox482.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox482.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox482.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox482.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox482.TextWrap = False
        Me.TextBox482.Value = "= Fields.FJ2"
        Me.TextBox483.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox483.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox483.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox483.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox483.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox483.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox483.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox483.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox483.Style.Color = System.Drawing.Color.Black
        Me.TextBox483.Style.Font.Name = "Arial"
        Me.TextBox483.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox483.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox483.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox483.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox483.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox483.TextWrap = False
        Me.TextBox483.Value = "= Fields.FI2"
        Me.TextBox484.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox484.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox484.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox484.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox484.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox484.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox484.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox484.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox484.Style.Color = System.Drawing.Color.Black
        Me.TextBox484.Style.Font.Bold = True
        Me.TextBox484.Style.Font.Name = "Arial"
        Me.TextBox484.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox484.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox484.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox484.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox484.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox484.Value = "= Fields.CF2"
        Me.TextBox485.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox485.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox485.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox485.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox485.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox485.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox485.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox485.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox485.Style.Color = System.Drawing.Color.Black
        Me.TextBox485.Style.Font.Name = "Arial"
        Me.TextBox485.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox485.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox485.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox485.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox485.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox485.TextWrap = False
        Me.TextBox485.Value = "= Fields.FJ3"
        Me.TextBox486.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999380111694R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox486.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox486.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox486.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox486.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox486.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox486.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox486.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox486.Style.Color = System.Drawing.Color.Black
        Me.TextBox486.Style.Font.Name = "Arial"
        Me.TextBox486.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox486.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox486.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox486.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox486.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox486.TextWrap = False
        Me.TextBox486.Value = "= Fields.FI3"
        Me.TextBox487.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox487.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox487.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox487.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox487.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox487.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox487.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox487.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox487.Style.Color = System.Drawing.Color.Black
        Me.TextBox487.Style.Font.Bold = True
        Me.TextBox487.Style.Font.Name = "Arial"
        Me.TextBox487.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox487.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox487.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox487.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox487.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox487.Value = "= Fields.CF3"
        Me.TextBox488.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox488.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox488.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox488.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox488.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox488.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox488.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox488.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox488.Style.Color = System.Drawing.Color.Black
        Me.TextBox488.Style.Font.Name = "Arial"
        Me.TextBox488.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox488.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox488.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox488.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox488.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox488.TextWrap = False
        Me.TextBox488.Value = "= Fields.FJ4"
        Me.TextBox489.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox489.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox489.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox489.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox489.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox489.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox489.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox489.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox489.Style.Color = System.Drawing.Color.Black
        Me.TextBox489.Style.Font.Name = "Arial"
        Me.TextBox489.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox489.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox489.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox489.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox489.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox489.TextWrap = False
        Me.TextBox489.Value = "= Fields.FI4"
        Me.TextBox490.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650003552436829R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox490.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox490.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox490.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox490.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox490.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox490.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox490.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox490.Style.Color = System.Drawing.Color.Black
        Me.TextBox490.Style.Font.Bold = True
        Me.TextBox490.Style.Font.Name = "Arial"
        Me.TextBox490.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox490.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox490.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox490.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox490.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox490.Value = "= Fields.CF4"
        Me.TextBox491.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox491.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox491.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox491.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox491.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox491.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox491.Style.Font.Name = "Arial"
        Me.TextBox491.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox491.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox491.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox491.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox491.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox491.Value = "= Fields.Averbamentos"
        Me.TextBox492.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox492.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox492.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox492.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox492.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox492.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox492.Style.Font.Name = "Arial"
        Me.TextBox492.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox492.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox492.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox492.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox492.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox492.Value = "= Fields.NProcesso"
        Me.TextBox493.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox493.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox493.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox493.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox493.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox493.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox493.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox493.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox493.Style.Color = System.Drawing.Color.Black
        Me.TextBox493.Style.Font.Name = "Arial"
        Me.TextBox493.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox493.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox493.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox493.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox493.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox493.TextWrap = False
        Me.TextBox493.Value = "= Fields.FJ5"
        Me.TextBox494.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox494.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox494.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox494.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox494.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox494.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox494.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox494.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox494.Style.Color = System.Drawing.Color.Black
        Me.TextBox494.Style.Font.Name = "Arial"
        Me.TextBox494.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox494.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox494.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox494.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox494.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox494.TextWrap = False
        Me.TextBox494.Value = "= Fields.FI5"
        Me.TextBox495.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox495.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox495.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox495.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox495.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox495.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox495.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox495.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox495.Style.Color = System.Drawing.Color.Black
        Me.TextBox495.Style.Font.Bold = True
        Me.TextBox495.Style.Font.Name = "Arial"
        Me.TextBox495.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox495.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox495.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox495.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox495.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox495.Value = "= Fields.CF5"
        Me.TextBox496.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox496.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox496.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox496.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox496.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox496.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox496.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox496.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox496.Style.Color = System.Drawing.Color.Black
        Me.TextBox496.Style.Font.Name = "Arial"
        Me.TextBox496.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox496.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox496.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox496.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox496.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox496.TextWrap = False
        Me.TextBox496.Value = "= Fields.FJ6"
        Me.TextBox497.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox497.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox497.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox497.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox497.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox497.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox497.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox497.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox497.Style.Color = System.Drawing.Color.Black
        Me.TextBox497.Style.Font.Name = "Arial"
        Me.TextBox497.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox497.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox497.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox497.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox497.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox497.TextWrap = False
        Me.TextBox497.Value = "= Fields.FI6"
        Me.TextBox498.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox498.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox498.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox498.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox498.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox498.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox498.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox498.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox498.Style.Color = System.Drawing.Color.Black
        Me.TextBox498.Style.Font.Bold = True
        Me.TextBox498.Style.Font.Name = "Arial"
        Me.TextBox498.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox498.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox498.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox498.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox498.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox498.Value = "= Fields.CF6"
        Me.TextBox499.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox499.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox499.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox499.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox499.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox499.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox499.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox499.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox499.Style.Color = System.Drawing.Color.Black
        Me.TextBox499.Style.Font.Name = "Arial"
        Me.TextBox499.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox499.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox499.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox499.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox499.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox499.TextWrap = False
        Me.TextBox499.Value = "= Fields.FJ7"
        Me.TextBox500.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox500.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox500.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox500.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox500.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox500.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox500.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox500.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox500.Style.Color = System.Drawing.Color.Black
        Me.TextBox500.Style.Font.Name = "Arial"
        Me.TextBox500.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox500.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox500.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox500.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox500.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox500.TextWrap = False
        Me.TextBox500.Value = "= Fields.FI7"
        Me.TextBox501.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5652061104774475R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox501.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox501.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox501.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox501.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox501.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox501.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox501.Style.Color = System.Drawing.Color.Black
        Me.TextBox501.Style.Font.Bold = True
        Me.TextBox501.Style.Font.Name = "Arial"
        Me.TextBox501.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox501.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox501.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox501.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox501.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox501.Value = "= Fields.CF7"
        Me.TextBox502.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox502.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox502.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox502.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox502.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox502.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox502.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox502.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox502.Style.Color = System.Drawing.Color.Black
        Me.TextBox502.Style.Font.Name = "Arial"
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox502.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox502.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox502.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox502.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox502.TextWrap = False
        Me.TextBox502.Value = "= Fields.FJ8"
        Me.TextBox503.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5652061700820923R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox503.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox503.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox503.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox503.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox503.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox503.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox503.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox503.Style.Color = System.Drawing.Color.Black
        Me.TextBox503.Style.Font.Name = "Arial"
        Me.TextBox503.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox503.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox503.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox503.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox503.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox503.TextWrap = False
        Me.TextBox503.Value = "= Fields.FI8"
        Me.TextBox504.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox504.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox504.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox504.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox504.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox504.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox504.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox504.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox504.Style.Color = System.Drawing.Color.Black
        Me.TextBox504.Style.Font.Bold = True
        Me.TextBox504.Style.Font.Name = "Arial"
        Me.TextBox504.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox504.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox504.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox504.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox504.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox504.Value = "= Fields.CF8"
        Me.TextBox505.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001764297485R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox505.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox505.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox505.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox505.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox505.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox505.Style.Font.Name = "Arial"
        Me.TextBox505.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox505.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox505.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox505.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox505.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox505.StyleName = ""
        Me.TextBox505.Value = "= Fields.AL1"
        Me.TextBox506.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox506.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox506.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox506.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox506.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox506.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox506.Style.Font.Name = "Arial"
        Me.TextBox506.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox506.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox506.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox506.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox506.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox506.StyleName = ""
        Me.TextBox506.Value = "= Fields.AL2"
        Me.TextBox507.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox507.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox507.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox507.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox507.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox507.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox507.Style.Font.Name = "Arial"
        Me.TextBox507.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox507.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox507.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox507.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox507.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox507.StyleName = ""
        Me.TextBox507.Value = "= Fields.AL3"
        Me.TextBox508.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001764297485R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox508.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox508.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox508.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox508.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox508.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox508.Style.Font.Name = "Arial"
        Me.TextBox508.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox508.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox508.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox508.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox508.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox508.StyleName = ""
        Me.TextBox508.Value = "= Fields.AL4"
        Me.TextBox509.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5650001168251038R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox509.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox509.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox509.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox509.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox509.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox509.Style.Font.Name = "Arial"
        Me.TextBox509.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox509.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox509.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox509.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox509.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox509.StyleName = ""
        Me.TextBox509.Value = "= Fields.AL5"
        Me.TextBox510.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5649999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox510.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox510.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox510.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox510.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox510.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox510.Style.Font.Name = "Arial"
        Me.TextBox510.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox510.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox510.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox510.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox510.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox510.StyleName = ""
        Me.TextBox510.Value = "= Fields.AL6"
        Me.TextBox511.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox511.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox511.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox511.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox511.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox511.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox511.Style.Font.Name = "Arial"
        Me.TextBox511.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox511.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox511.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox511.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox511.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox511.StyleName = ""
        Me.TextBox511.Value = "= Fields.AL7"
        Me.TextBox512.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule20, FormattingRule21, FormattingRule1})
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.565000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R))
        Me.TextBox512.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox512.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox512.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox512.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox512.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox512.Style.Font.Name = "Arial"
        Me.TextBox512.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox512.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox512.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox512.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox512.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox512.StyleName = ""
        Me.TextBox512.Value = "= Fields.AL8"
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.2999992072582245R), Telerik.Reporting.Drawing.Unit.Cm(0.49999940395355225R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox121.Style.Color = System.Drawing.Color.Black
        Me.TextBox121.Style.Font.Name = "Arial"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "= Fields.AV1"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.DataSource = Me.ObjectDataSource1
        '
        'group36
        '
        group36.GroupFooter = Me.grpFooterAlineas
        group36.GroupHeader = Me.grpHeaderAlineas
        group36.Name = "group36"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group36})
        '
        'RelatorioS003EX
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.grpHeaderAlineas, Me.grpFooterAlineas})
        Me.Name = "RelatorioS003EX"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule3})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.66999053955078R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


#End Region

End Class
End Namespace
