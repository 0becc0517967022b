Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart8()
		Me.TextBox75.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox75.Style.Color = System.Drawing.Color.Navy
		Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox75.Value = "= Fields.Disc2"
		'
		'TextBox76
		'
		Me.TextBox76.Name = "TextBox76"
		Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox76.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox76.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox76.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox76.Style.Color = System.Drawing.Color.Navy
		Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox76.Value = "= Fields.TipoFormacao2"
		'
		'TextBox77
		'
		Me.TextBox77.Name = "TextBox77"
		Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox77.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox77.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox77.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox77.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox77.Style.Color = System.Drawing.Color.Navy
		Me.TextBox77.Style.Font.Name = "Arial"
		Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox77.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox77.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox77.Value = "FJ"
		'
		'TextBox78
		'
		Me.TextBox78.Name = "TextBox78"
		Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox78.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox78.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox78.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox78.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox78.Style.Color = System.Drawing.Color.Navy
		Me.TextBox78.Style.Font.Name = "Arial"
		Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox78.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox78.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox78.Value = "FI"
		'
		'TextBox79
		'
		Me.TextBox79.Name = "TextBox79"
		Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox79.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox79.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox79.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox79.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox79.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox79.Style.Color = System.Drawing.Color.Navy
		Me.TextBox79.Style.Font.Name = "Arial"
		Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox79.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox79.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox79.Value = "CF"
		'
		'TextBox83
		'
		Me.TextBox83.Name = "TextBox83"
		Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox83.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox83.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox83.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox83.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox83.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox83.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox83.Style.Color = System.Drawing.Color.Navy
		Me.TextBox83.Style.Font.Name = "Arial"
		Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox83.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox83.Value = "CI"
		'
		'TextBox84
		'
		Me.TextBox84.Name = "TextBox84"
		Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox84.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox84.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox84.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox84.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox84.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox84.Style.Color = System.Drawing.Color.Navy
		Me.TextBox84.Style.Font.Name = "Arial"
		Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox84.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox84.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox84.Value = "AV"
		'
		'TextBox85
		'
		Me.TextBox85.Name = "TextBox85"
		Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox85.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox85.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox85.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox85.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox85.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox85.Style.Color = System.Drawing.Color.Navy
		Me.TextBox85.Style.Font.Name = "Arial"
		Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox85.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox85.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox85.Value = "AL"
		'
		'TextBox86
		'
		Me.TextBox86.Name = "TextBox86"
		Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox86.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox86.Style.BorderColor.Bottom = System.Drawing.Color.White
		Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.White
		Me.TextBox86.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox86.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox86.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox86.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox86.Style.Color = System.Drawing.Color.Navy
		Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox86.Value = "= Fields.Disc3"
		'
		'TextBox95
		'
		Me.TextBox95.Name = "TextBox95"
		Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox95.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox95.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox95.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox95.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox95.Style.Color = System.Drawing.Color.Navy
		Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox95.Value = "= Fields.TipoFormacao3"
		'
		'TextBox96
		'
		Me.TextBox96.Name = "TextBox96"
		Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox96.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox96.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox96.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox96.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox96.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox96.Style.Color = System.Drawing.Color.Navy
		Me.TextBox96.Style.Font.Name = "Arial"
		Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox96.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox96.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox96.Value = "FJ"
		'
		'TextBox97
		'
		Me.TextBox97.Name = "TextBox97"
		Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox97.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox97.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox97.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox97.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox97.Style.Color = System.Drawing.Color.Navy
		Me.TextBox97.Style.Font.Name = "Arial"
		Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox97.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox97.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox97.Value = "FI"
		'
		'TextBox98
		'
		Me.TextBox98.Name = "TextBox98"
		Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox98.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox98.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox98.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox98.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox98.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox98.Style.Color = System.Drawing.Color.Navy
		Me.TextBox98.Style.Font.Name = "Arial"
		Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox98.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox98.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox98.Value = "CF"
		'
		'TextBox99
		'
		Me.TextBox99.Name = "TextBox99"
		Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox99.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox99.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox99.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox99.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox99.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox99.Style.Color = System.Drawing.Color.Navy
		Me.TextBox99.Style.Font.Name = "Arial"
		Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox99.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox99.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox99.Value = "CI"
		'
		'TextBox100
		'
		Me.TextBox100.Name = "TextBox100"
		Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox100.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox100.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox100.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox100.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox100.Style.Color = System.Drawing.Color.Navy
		Me.TextBox100.Style.Font.Name = "Arial"
		Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox100.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox100.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox100.Value = "AV"
		'
		'TextBox101
		'
		Me.TextBox101.Name = "TextBox101"
		Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox101.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox101.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox101.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox101.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox101.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox101.Style.Color = System.Drawing.Color.Navy
		Me.TextBox101.Style.Font.Name = "Arial"
		Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox101.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox101.Value = "AL"
		'
		'TextBox102
		'
		Me.TextBox102.Name = "TextBox102"
		Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox102.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox102.Style.BorderColor.Bottom = System.Drawing.Color.White
		Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.White
		Me.TextBox102.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox102.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox102.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox102.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox102.Style.Color = System.Drawing.Color.Navy
		Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox102.Value = "= Fields.Disc4"
		'
		'TextBox103
		'
		Me.TextBox103.Name = "TextBox103"
		Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000020027160645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox103.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox103.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox103.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox103.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox103.Style.Color = System.Drawing.Color.Navy
		Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox103.Value = "= Fields.TipoFormacao4"
		'
		'TextBox104
		'
		Me.TextBox104.Name = "TextBox104"
		Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox104.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox104.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox104.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox104.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox104.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox104.Style.Color = System.Drawing.Color.Navy
		Me.TextBox104.Style.Font.Name = "Arial"
		Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox104.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox104.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox104.Value = "FJ"
		'
		'TextBox105
		'
		Me.TextBox105.Name = "TextBox105"
		Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox105.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox105.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox105.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox105.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox105.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox105.Style.Color = System.Drawing.Color.Navy
		Me.TextBox105.Style.Font.Name = "Arial"
		Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox105.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox105.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox105.Value = "FI"
		'
		'TextBox106
		'
		Me.TextBox106.Name = "TextBox106"
		Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox106.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox106.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox106.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox106.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox106.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox106.Style.Color = System.Drawing.Color.Navy
		Me.TextBox106.Style.Font.Name = "Arial"
		Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox106.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox106.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox106.Value = "CF"
		'
		'TextBox107
		'
		Me.TextBox107.Name = "TextBox107"
		Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox107.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox107.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox107.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox107.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox107.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox107.Style.Color = System.Drawing.Color.Navy
		Me.TextBox107.Style.Font.Name = "Arial"
		Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox107.Value = "CI"
		'
		'TextBox108
		'
		Me.TextBox108.Name = "TextBox108"
		Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox108.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox108.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox108.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox108.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox108.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox108.Style.Color = System.Drawing.Color.Navy
		Me.TextBox108.Style.Font.Name = "Arial"
		Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox108.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox108.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox108.Value = "AV"
		'
		'TextBox109
		'
		Me.TextBox109.Name = "TextBox109"
		Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox109.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox109.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox109.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox109.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox109.Style.Color = System.Drawing.Color.Navy
		Me.TextBox109.Style.Font.Name = "Arial"
		Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox109.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox109.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox109.Value = "AL"
		'
		'TextBox110
		'
		Me.TextBox110.Name = "TextBox110"
		Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.400001287460327R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox110.Style.BorderColor.Bottom = System.Drawing.Color.White
		Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.White
		Me.TextBox110.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox110.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox110.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox110.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox110.Style.Color = System.Drawing.Color.Navy
		Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox110.Value = "= Fields.Disc5"
		'
		'TextBox115
		'
		Me.TextBox115.Name = "TextBox115"
		Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox115.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox115.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox115.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox115.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox115.Style.Color = System.Drawing.Color.Navy
		Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox115.Value = "= Fields.TipoFormacao5"
		'
		'TextBox116
		'
		Me.TextBox116.Name = "TextBox116"
		Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox116.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox116.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox116.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox116.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox116.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox116.Style.Color = System.Drawing.Color.Navy
		Me.TextBox116.Style.Font.Name = "Arial"
		Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox116.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox116.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox116.Value = "FJ"
		'
		'TextBox117
		'
		Me.TextBox117.Name = "TextBox117"
		Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox117.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox117.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox117.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox117.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox117.Style.Color = System.Drawing.Color.Navy
		Me.TextBox117.Style.Font.Name = "Arial"
		Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox117.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox117.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox117.Value = "FI"
		'
		'TextBox118
		'
		Me.TextBox118.Name = "TextBox118"
		Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox118.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox118.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox118.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox118.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox118.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox118.Style.Color = System.Drawing.Color.Navy
		Me.TextBox118.Style.Font.Name = "Arial"
		Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox118.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox118.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox118.Value = "CF"
		'
		'TextBox119
		'
		Me.TextBox119.Name = "TextBox119"
		Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox119.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox119.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox119.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox119.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox119.Style.Color = System.Drawing.Color.Navy
		Me.TextBox119.Style.Font.Name = "Arial"
		Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox119.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox119.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox119.Value = "CI"
		'
		'TextBox120
		'
		Me.TextBox120.Name = "TextBox120"
		Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox120.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox120.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox120.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox120.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox120.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox120.Style.Color = System.Drawing.Color.Navy
		Me.TextBox120.Style.Font.Name = "Arial"
		Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox120.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox120.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox120.Value = "AV"
		'
		'TextBox121
		'
		Me.TextBox121.Name = "TextBox121"
		Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
		Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox121.Style.BorderColor.Left = System.Drawing.Color.White
		Me.TextBox121.Style.BorderColor.Right = System.Drawing.Color.White
		Me.TextBox121.Style.BorderColor.Top = System.Drawing.Color.White
		Me.TextBox121.Style.BorderStyle.Default = BorderType.Solid
		Me.TextBox121.Style.Color = System.Drawing.Color.Navy
		Me.TextBox121.Style.Font.Name = "Arial"
		Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox121.Value = "AL"
		'
		'TextBox122
		'
		Me.TextBox122.Name = "TextBox122"
		Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.Silver
	End Sub
End Class
End Namespace
