Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
	Inherits Telerik.Reporting.Report

	Private Sub InitializeComponentPart8()

		'
		' Panel21
		'
		Me.Panel21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.439706802368164R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.Panel21.Name = "Panel21"
		Me.Panel21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(2R))
		Me.Panel21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
		Me.Panel21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.Panel21.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.Panel21.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		'
		' TextBox221
		'
		Me.TextBox221.CanGrow = False
		Me.TextBox221.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
		Me.TextBox221.Name = "TextBox221"
		Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129900932312012R), Telerik.Reporting.Drawing.Unit.Cm(0.9979913830757141R))
		Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.DimGray
		Me.TextBox221.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox221.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox221.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		Me.TextBox221.Style.Font.Underline = False
		Me.TextBox221.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox221.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
		Me.TextBox221.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
		Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox221.Value = "Ano Letivo  {IsNull(Fields.Ano8_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano" & _
	"8_Ano,""___º"")} Ano    Turma {IsNull(Fields.Ano8_Turma,""_____"")}"
		'
		' TextBox222
		'
		Me.TextBox222.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
		Me.TextBox222.Name = "TextBox222"
		Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox222.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox222.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox222.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox222.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox222.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox222.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox222.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox222.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		' TextBox223
		'
		Me.TextBox223.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9802001714706421R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
		Me.TextBox223.Name = "TextBox223"
		Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox223.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox223.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox223.Value = "2.º P"
		'
		' TextBox224
		'
		Me.TextBox224.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
		Me.TextBox224.Name = "TextBox224"
		Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox224.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox224.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox224.Value = "3.º P"
		'
		' TextBox225
		'
		Me.TextBox225.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
		Me.TextBox225.Name = "TextBox225"
		Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox225.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox225.Value = "1.º P"
		'
		' TextBox226
		'
		Me.TextBox226.Angle = 270R
		Me.TextBox226.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.9982917904853821R))
		Me.TextBox226.Name = "TextBox226"
		Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R), Telerik.Reporting.Drawing.Unit.Cm(1.0017082691192627R))
		Me.TextBox226.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox226.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox226.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox226.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox226.Value = "CIF"
		'
		' TextBox227
		'
		Me.TextBox227.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
		Me.TextBox227.Name = "TextBox227"
		Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.956505537033081R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox227.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox227.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox227.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox227.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox227.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox227.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
		Me.TextBox227.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
		Me.TextBox227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox227.Value = "Exame"
		'
		' TextBox228
		'
		Me.TextBox228.Angle = 270R
		Me.TextBox228.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.507795333862305R), Telerik.Reporting.Drawing.Unit.Cm(0.9982921481132507R))
		Me.TextBox228.Name = "TextBox228"
		Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6222043037414551R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
		Me.TextBox228.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox228.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox228.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox228.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox228.Value = "CFD"
		'
		' TextBox229
		'
		Me.TextBox229.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
		Me.TextBox229.Name = "TextBox229"
		Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox229.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox229.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox229.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox229.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox229.Value = "1ª F"
		'
		' TextBox230
		'
		Me.TextBox230.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
		Me.TextBox230.Name = "TextBox230"
		Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox230.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox230.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox230.Value = "Faltas"
		'
		' TextBox231
		'
		Me.TextBox231.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.527594566345215R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
		Me.TextBox231.Name = "TextBox231"
		Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox231.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox231.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox231.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox231.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox231.Value = "2ª F"
		'
		' Panel22
		'
		Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox232, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox237, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox242})
		Me.Panel22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.569904327392578R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.Panel22.Name = "Panel22"
		Me.Panel22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129997253417969R), Telerik.Reporting.Drawing.Unit.Cm(2R))
		Me.Panel22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
		Me.Panel22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.Panel22.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.Panel22.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		'
		' TextBox232
		'
		Me.TextBox232.CanGrow = False
		Me.TextBox232.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
		Me.TextBox232.Name = "TextBox232"
		Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.127187728881836R), Telerik.Reporting.Drawing.Unit.Cm(0.9979913830757141R))
		Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.DimGray
		Me.TextBox232.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox232.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox232.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		Me.TextBox232.Style.Font.Underline = False
		Me.TextBox232.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox232.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
		Me.TextBox232.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
		Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox232.Value = "Ano Letivo  {IsNull(Fields.Ano9_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano" & _
	"9_Ano,""___º"")} Ano    Turma {IsNull(Fields.Ano9_Turma,""_____"")}"
		'
		' TextBox233
		'
		Me.TextBox233.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
		Me.TextBox233.Name = "TextBox233"
		Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox233.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox233.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox233.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox233.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox233.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox233.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox233.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox233.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		' TextBox234
		'
		Me.TextBox234.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9802001714706421R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
		Me.TextBox234.Name = "TextBox234"
		Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox234.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox234.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox234.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox234.Value = "2.º P"
		'
		' TextBox235
		'
		Me.TextBox235.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
		Me.TextBox235.Name = "TextBox235"
		Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox235.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox235.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox235.Value = "3.º P"
		'
		' TextBox236
		'
		Me.TextBox236.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
		Me.TextBox236.Name = "TextBox236"
		Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox236.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox236.Value = "1.º P"
		'
		' TextBox237
		'
		Me.TextBox237.Angle = 270R
		Me.TextBox237.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.9982917904853821R))
		Me.TextBox237.Name = "TextBox237"
		Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R), Telerik.Reporting.Drawing.Unit.Cm(1.0017082691192627R))
		Me.TextBox237.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox237.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox237.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox237.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox237.Value = "CIF"
		'
		' TextBox238
		'
		Me.TextBox238.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
		Me.TextBox238.Name = "TextBox238"
		Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.956505537033081R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox238.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox238.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox238.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox238.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox238.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox238.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
		Me.TextBox238.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
		Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox238.Value = "Exame"
		'
		' TextBox239
		'
		Me.TextBox239.Angle = 270R
		Me.TextBox239.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.507795333862305R), Telerik.Reporting.Drawing.Unit.Cm(0.9982921481132507R))
		Me.TextBox239.Name = "TextBox239"
		Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6222021579742432R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
		Me.TextBox239.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox239.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox239.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox239.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox239.Value = "CFD"
		'
		' TextBox240
		'
		Me.TextBox240.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
		Me.TextBox240.Name = "TextBox240"
		Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox240.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox240.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox240.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox240.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox240.Value = "1ª F"
		'
		' TextBox241
		'
		Me.TextBox241.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
		Me.TextBox241.Name = "TextBox241"
		Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox241.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox241.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox241.Value = "Faltas"
		'
		' TextBox242
		'
		Me.TextBox242.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.527594566345215R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
		Me.TextBox242.Name = "TextBox242"
		Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox242.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox242.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox242.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox242.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
		Me.TextBox242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox242.Value = "2ª F"
		'
		' Panel23
		'
		Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox248, Me.TextBox249, Me.TextBox250})
		Me.Panel23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.460200309753418R))
		Me.Panel23.Name = "Panel23"
		Me.Panel23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1R))
		Me.Panel23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
		Me.Panel23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.Panel23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		'
		' TextBox244
		'
		Me.TextBox244.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
		Me.TextBox244.Name = "TextBox244"
		Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.309999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox244.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox244.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox244.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox244.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox244.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox244.Value = "Situação final do(a) Aluno(a)                                      a)"
		'
		' TextBox245
		'
		Me.TextBox245.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
		Me.TextBox245.Name = "TextBox245"
		Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.309999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4995990991592407R))
		Me.TextBox245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox245.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox245.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox245.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox245.Value = "O Responsável pelos Serv. de Adm. Escolar"
		'
		' TextBox246
		'
		Me.TextBox246.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.310200214385986R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox246.Name = "TextBox246"
		Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
		Me.TextBox246.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox246.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox246.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox246.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox246.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox246.Value = "=Fields.Ano7_SituacaoFinalAluno"
		'
		' TextBox247
		'
		Me.TextBox247.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.310365676879883R), Telerik.Reporting.Drawing.Unit.Cm(0.49989962577819824R))
		Me.TextBox247.Name = "TextBox247"
		Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox247.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox247.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox247.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox247.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox247.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox247.Value = " "
		'
		' TextBox248
		'
		Me.TextBox248.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.440499305725098R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
		Me.TextBox248.Name = "TextBox248"
		Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49959897994995117R))
		Me.TextBox248.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox248.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox248.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox248.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox248.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox248.Value = " "
		'
		' TextBox249
		'
		Me.TextBox249.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.44050121307373R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox249.Name = "TextBox249"
		Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
		Me.TextBox249.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox249.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox249.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox249.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox249.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox249.Value = "=Fields.Ano8_SituacaoFinalAluno"
		'
		' TextBox250
		'
		Me.TextBox250.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.57079315185547R), Telerik.Reporting.Drawing.Unit.Cm(0.0004010306438431144R))
		Me.TextBox250.Name = "TextBox250"
		Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
		Me.TextBox250.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox250.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox250.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox250.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox250.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox250.Value = "=Fields.Ano9_SituacaoFinalAluno"
		'
		'groupFooterSection4
		'
		Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
		Me.groupFooterSection4.Name = "groupFooterSection4"
		Me.groupFooterSection4.Style.Visible = False
		'
		'groupHeaderSection4
		'
		Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(8.151515007019043R)
		Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel25, Me.Panel26, Me.Table4, Me.Panel24, Me.HtmlTextBox1, Me.TextBox350})
		Me.groupHeaderSection4.Name = "groupHeaderSection4"
		Me.groupHeaderSection4.PageBreak = Telerik.Reporting.PageBreak.Before
		Me.groupHeaderSection4.Style.Visible = False
		'
		' Panel25
		'
		Me.Panel25.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox288, Me.TextBox287, Me.TextBox286, Me.TextBox285, Me.TextBox284, Me.TextBox283})
		Me.Panel25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5157973766326904R))
		Me.Panel25.Name = "Panel25"
		Me.Panel25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.56970977783203R), Telerik.Reporting.Drawing.Unit.Cm(1R))
		Me.Panel25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
		Me.Panel25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.Panel25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		'
		' TextBox288
		'
		Me.TextBox288.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
		Me.TextBox288.Name = "TextBox288"
		Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.309999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox288.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox288.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox288.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox288.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox288.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
		Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox288.Value = "Situação final do(a) Aluno(a)                                      a)"
		'
		' TextBox287
		'
		Me.TextBox287.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
		Me.TextBox287.Name = "TextBox287"

	End Sub


End Class
End Namespace
