Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

        'NOTE: The following procedure is required by the telerik Reporting Designer
        'It can be modified using the telerik Reporting Designer.  
        'Do not modify it using the code editor.
        Private Sub InitializeComponentPart6()
        Dim FormattingRule63 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule64 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule65 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule66 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule63.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule63.Style.Color = System.Drawing.Color.Navy
        FormattingRule64.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9897913932800293R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "=Fields.Aluno"
        Me.TextBox82.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "=Fields.NotaDisc1"
        Me.TextBox84.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "=Fields.NotaDisc2"
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "=Fields.NotaDisc3"
        Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.StyleName = ""
        Me.TextBox88.Value = "=Fields.NotaDisc4"
        Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.StyleName = ""
        Me.TextBox90.Value = "=Fields.NotaDisc5"
        Me.TextBox92.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.StyleName = ""
        Me.TextBox92.Value = "=Fields.NotaDisc6"
        Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.StyleName = ""
        Me.TextBox94.Value = "=Fields.NotaDisc7"
        Me.TextBox96.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.StyleName = ""
        Me.TextBox96.Value = "=Fields.NotaDisc8"
        Me.TextBox98.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.StyleName = ""
        Me.TextBox98.Value = "=Fields.NotaDisc9"
        Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.StyleName = ""
        Me.TextBox100.Value = "=Fields.NotaDisc10"
        Me.TextBox102.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.StyleName = ""
        Me.TextBox102.Value = "=Fields.NotaDisc11"
        Me.TextBox104.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.StyleName = ""
        Me.TextBox104.Value = "=Fields.NotaDisc12"
        Me.TextBox106.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.StyleName = ""
        Me.TextBox106.Value = "=Fields.NotaDisc13"
        Me.TextBox108.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.StyleName = ""
        Me.TextBox108.Value = "=Fields.NotaDisc14"
        Me.TextBox110.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = "=Fields.NotaDisc15"
        Me.TextBox112.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.StyleName = ""
        Me.TextBox112.Value = "=Fields.NotaDisc16"
        Me.TextBox114.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.StyleName = ""
        Me.TextBox114.Value = "=Fields.NotaDisc17"
        Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63, FormattingRule64})
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.Value = "=Fields.Media"
        FormattingRule65.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule65.Style.Color = System.Drawing.Color.Navy
        FormattingRule66.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65, FormattingRule66})
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.StyleName = ""
        Me.TextBox118.Value = "=Fields.NumNegativas"
        Me.TextBox120.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65, FormattingRule66})
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.StyleName = ""
        Me.TextBox120.Value = "=Fields.Faltas"
        Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.222984790802002R))
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9454511404037476R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox121.Style.Color = System.Drawing.Color.Gray
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "Nº alunos - {Fields.NumAlunos}"
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9456511735916138R), Telerik.Reporting.Drawing.Unit.Cm(4.2229814529418945R))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.510098457336426R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox122.Style.Color = System.Drawing.Color.Gray
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "= Fields.AlunosGenero"
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox129, Me.TextBox132, Me.TextBox135, Me.TextBox138, Me.TextBox141, Me.TextBox144, Me.Panel10, Me.TextBox147, Me.TextBox150, Me.Panel11, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.922713279724121R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.5105557441711426R))
        Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3687498867511749R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6208407878875732R), Telerik.Reporting.Drawing.Unit.Cm(0.4105542004108429R))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox123.Style.Color = System.Drawing.Color.Gray
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "% Sucesso Turma"
        Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3687498867511749R), Telerik.Reporting.Drawing.Unit.Cm(0.5190940499305725R))
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6208407878875732R), Telerik.Reporting.Drawing.Unit.Cm(0.4105542004108429R))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox124.Style.Color = System.Drawing.Color.Gray
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "% Sucesso Ano"
        Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3687499463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.9999023079872131R))
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.620840311050415R), Telerik.Reporting.Drawing.Unit.Cm(0.4163828194141388R))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox125.Style.Color = System.Drawing.Color.Gray
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "Desvio"
        Me.TextBox126.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.98979115486145R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999985814094543R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "=Fields.DistribAvaliacoesPAluno_MT1"
        Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7899909019470215R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "= Fields.DistribAvaliacoesPAluno_MT2"
        Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.590190887451172R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "= Fields.DistribAvaliacoesPAluno_MT3"
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.390389919281006R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "= Fields.DistribAvaliacoesPAluno_MT4"
        Me.TextBox138.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1903910636901855R), Telerik.Reporting.Drawing.Unit.Cm(0.00010173797636525705R))
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = "= Fields.DistribAvaliacoesPAluno_MT5"
        Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.989788055419922R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.Value = "= Fields.DistribAvaliacoesPAluno_MT6"
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.790389537811279R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = "= Fields.DistribAvaliacoesPAluno_MT7"
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox143, Me.TextBox140, Me.TextBox137, Me.TextBox134, Me.TextBox131, Me.TextBox128, Me.TextBox146, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.989790439605713R), Telerik.Reporting.Drawing.Unit.Cm(1.0057309865951538R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.399991989135742R), Telerik.Reporting.Drawing.Unit.Cm(0.4105541706085205R))
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.001157283782959R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.798238217830658R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = "= Fields.DistribAvaliacoesPAluno_D6"
        Me.TextBox140.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.208008050918579R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7925915122032166R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.Value = "= Fields.DistribAvaliacoesPAluno_D5"
        Me.TextBox137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.407809019088745R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox137.Name = "TextBox137"
        End Sub
    End Class
End Namespace
