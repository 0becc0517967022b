Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.SEC007
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
Private Sub InitializeComponentPart3()
		Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
		Dim whenTrue29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim whenTrue30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim whenTrue31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim whenTrue32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim whenTrue33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim whenTrue34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		'
		'TextBox134
		'
		Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox134.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.White
		Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.Silver
		Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox134.Style.Color = System.Drawing.Color.Navy
		Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox134.StyleName = ""
		Me.TextBox134.Value = "Nº PROC."
		'
		'TextBox179
		'
		Me.TextBox179.Name = "TextBox179"
		Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7192916870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox179.Style.Font.Bold = True
		Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox179.StyleName = ""
		Me.TextBox179.Value = "Alunos - {Count(Fields.Nome)}             "
		'
		'TextBox95
		'
		Me.TextBox95.Name = "TextBox95"
		Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4300603866577148R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox95.Style.Color = System.Drawing.Color.Gray
		Me.TextBox95.Style.Font.Bold = False
		Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox95.Value = "Alunos por Disciplina"
		'
		'TextBox96
		'
		Me.TextBox96.Format = "{0:#.0}"
		Me.TextBox96.Name = "TextBox96"
		Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox96.Style.Color = System.Drawing.Color.Black
		Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox96.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox96.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox96.Value = "= Avg(CDbl(Fields.Idade))"
		'
		'TextBox108
		'
		Me.TextBox108.Name = "TextBox108"
		Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox108.Style.Color = System.Drawing.Color.Black
		Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox108.Value = "= Fields.AlunosMatriculadosDisc1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'TextBox109
		'
		Me.TextBox109.Name = "TextBox109"
		Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox109.Style.Color = System.Drawing.Color.Black
		Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox109.StyleName = ""
		Me.TextBox109.Value = "= Fields.AlunosMatriculadosDisc2"
		'
		'TextBox110
		'
		Me.TextBox110.Name = "TextBox110"
		Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox110.Style.Color = System.Drawing.Color.Black
		Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox110.StyleName = ""
		Me.TextBox110.Value = "= Fields.AlunosMatriculadosDisc3"
		'
		'TextBox111
		'
		Me.TextBox111.Name = "TextBox111"
		Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox111.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox111.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox111.Style.Color = System.Drawing.Color.Black
		Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox111.StyleName = ""
		Me.TextBox111.Value = "= Fields.AlunosMatriculadosDisc4"
		'
		'TextBox112
		'
		Me.TextBox112.Name = "TextBox112"
		Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox112.Style.Color = System.Drawing.Color.Black
		Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox112.StyleName = ""
		Me.TextBox112.Value = "= Fields.AlunosMatriculadosDisc5"
		'
		'TextBox113
		'
		Me.TextBox113.Name = "TextBox113"
		Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox113.Style.Color = System.Drawing.Color.Black
		Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox113.StyleName = ""
		Me.TextBox113.Value = "= Fields.AlunosMatriculadosDisc6"
		'
		'TextBox114
		'
		Me.TextBox114.Name = "TextBox114"
		Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox114.Style.Color = System.Drawing.Color.Black
		Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox114.StyleName = ""
		Me.TextBox114.Value = "= Fields.AlunosMatriculadosDisc7"
		'
		'TextBox115
		'
		Me.TextBox115.Name = "TextBox115"
		Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox115.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox115.Style.Color = System.Drawing.Color.Black
		Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox115.StyleName = ""
		Me.TextBox115.Value = "= Fields.AlunosMatriculadosDisc8"
		'
		'TextBox116
		'
		Me.TextBox116.Name = "TextBox116"
		Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox116.Style.Color = System.Drawing.Color.Black
		Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox116.StyleName = ""
		Me.TextBox116.Value = "= Fields.AlunosMatriculadosDisc9"
		'
		'TextBox118
		'
		Me.TextBox118.Name = "TextBox118"
		Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox118.Style.Color = System.Drawing.Color.Black
		Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox118.StyleName = ""
		Me.TextBox118.Value = "= Fields.AlunosMatriculadosDisc10"
		'
		'TextBox120
		'
		Me.TextBox120.Name = "TextBox120"
		Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox120.Style.Color = System.Drawing.Color.Black
		Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox120.StyleName = ""
		Me.TextBox120.TextWrap = True
		Me.TextBox120.Value = "= Fields.AlunosMatriculadosDisc11"
		'
		'TextBox27
		'
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.Color = System.Drawing.Color.Black
		Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox27.StyleName = ""
		Me.TextBox27.Value = "= Fields.AlunosMatriculadosDisc12"
		'
		'TextBox122
		'
		Me.TextBox122.Name = "TextBox122"
		Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox122.Style.Color = System.Drawing.Color.Black
		Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox122.StyleName = ""
		Me.TextBox122.Value = "= Fields.AlunosMatriculadosDisc13"
		'
		'TextBox130
		'
		Me.TextBox130.Name = "TextBox130"
		Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox130.Style.Color = System.Drawing.Color.Black
		Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox130.StyleName = ""
		Me.TextBox130.Value = "= Fields.AlunosMatriculadosDisc14"
		'
		'TextBox62
		'
		Me.TextBox62.Name = "TextBox62"
		Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox62.Style.Color = System.Drawing.Color.Black
		Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox62.StyleName = ""
		Me.TextBox62.Value = "= Fields.AlunosMatriculadosDisc15"
		'
		'TextBox128
		'
		Me.TextBox128.Name = "TextBox128"
		Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox128.StyleName = ""
		'
		'TextBox156
		'
		Me.TextBox156.Name = "TextBox156"
		Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox156.StyleName = ""
		'
		'TextBox142
		'
		Me.TextBox142.Name = "TextBox142"
		Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8331835269927979R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
		Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox142.StyleName = ""
		'
		'GroupFooterSection1
		'
		formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde15Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
		formattingRule1.Style.Visible = False
		Me.GroupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
		Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R)
		Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table5, Me.TextBox65})
		Me.GroupFooterSection1.KeepTogether = False
		Me.GroupFooterSection1.Name = "GroupFooterSection1"
		Me.GroupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.After
		'
		'Table2
		'
		Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.9999980926513672R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(71.613388061523438R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999990463256836R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957909584045410R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957909584045410R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0132493972778320R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.7276411056518555R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.4124994277954102R)))
		Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.050688743591309R)))
		Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
		Me.Table2.Body.SetCellContent(0, 2, Me.TextBox64)
		Me.Table2.Body.SetCellContent(0, 3, Me.TextBox66)
		Me.Table2.Body.SetCellContent(0, 4, Me.TextBox67)
		Me.Table2.Body.SetCellContent(0, 5, Me.TextBox68)
		Me.Table2.Body.SetCellContent(0, 6, Me.TextBox69)
		Me.Table2.Body.SetCellContent(0, 7, Me.TextBox70)
		Me.Table2.Body.SetCellContent(0, 8, Me.TextBox71)
		Me.Table2.Body.SetCellContent(0, 9, Me.TextBox72)
		Me.Table2.Body.SetCellContent(0, 10, Me.TextBox73)
		Me.Table2.Body.SetCellContent(0, 11, Me.TextBox74)
		Me.Table2.Body.SetCellContent(0, 12, Me.TextBox75)
		Me.Table2.Body.SetCellContent(0, 13, Me.TextBox76)
		Me.Table2.Body.SetCellContent(0, 14, Me.TextBox77)
		Me.Table2.Body.SetCellContent(0, 15, Me.TextBox84)
		Me.Table2.Body.SetCellContent(0, 18, Me.TextBox85)
		Me.Table2.Body.SetCellContent(0, 21, Me.TextBox86)
		Me.Table2.Body.SetCellContent(0, 0, Me.TextBox90)
		Me.Table2.Body.SetCellContent(0, 1, Me.TextBox91)
		Me.Table2.Body.SetCellContent(0, 19, Me.TextBox137)
		Me.Table2.Body.SetCellContent(0, 16, Me.TextBox176)
		Me.Table2.Body.SetCellContent(0, 17, Me.TextBox178)
		Me.Table2.Body.SetCellContent(0, 20, Me.TextBox147)
		tableGroup1.ReportItem = Me.TextBox92
		tableGroup2.ReportItem = Me.TextBox106
		tableGroup3.ReportItem = Me.TextBox28
		tableGroup4.Name = "Group1"
		tableGroup4.ReportItem = Me.TextBox133
		tableGroup5.Name = "Group2"
		tableGroup5.ReportItem = Me.TextBox105
		tableGroup6.Name = "Group3"
		tableGroup6.ReportItem = Me.TextBox104
		tableGroup7.Name = "Group4"
		tableGroup7.ReportItem = Me.TextBox102
		tableGroup8.Name = "Group5"
		tableGroup8.ReportItem = Me.TextBox103
		tableGroup9.Name = "Group6"
		tableGroup9.ReportItem = Me.TextBox98
		tableGroup10.Name = "Group7"
		tableGroup10.ReportItem = Me.TextBox99
		tableGroup11.Name = "Group8"
		tableGroup11.ReportItem = Me.TextBox101
		tableGroup12.Name = "Group9"
		tableGroup12.ReportItem = Me.TextBox100
		tableGroup13.Name = "Group10"
		tableGroup13.ReportItem = Me.TextBox93
		tableGroup14.Name = "Group11"
		tableGroup14.ReportItem = Me.TextBox97
		tableGroup15.Name = "Group12"
		tableGroup15.ReportItem = Me.TextBox61
		tableGroup16.Name = "Group13"
		tableGroup16.ReportItem = Me.TextBox126
		tableGroup17.Name = "Group17"
		tableGroup17.ReportItem = Me.TextBox175
		tableGroup18.Name = "Group20"
		tableGroup18.ReportItem = Me.TextBox177
		tableGroup19.Name = "Group18"
		tableGroup19.ReportItem = Me.TextBox124
		tableGroup20.Name = "Group14"
		tableGroup20.ReportItem = Me.TextBox63
		tableGroup21.Name = "group"
		tableGroup21.ReportItem = Me.TextBox150
		tableGroup22.Name = "Group19"
		tableGroup22.ReportItem = Me.TextBox135
		Me.Table2.ColumnGroups.Add(tableGroup1)
		Me.Table2.ColumnGroups.Add(tableGroup2)
		Me.Table2.ColumnGroups.Add(tableGroup3)
		Me.Table2.ColumnGroups.Add(tableGroup4)
		Me.Table2.ColumnGroups.Add(tableGroup5)
		Me.Table2.ColumnGroups.Add(tableGroup6)
		Me.Table2.ColumnGroups.Add(tableGroup7)
		Me.Table2.ColumnGroups.Add(tableGroup8)
		Me.Table2.ColumnGroups.Add(tableGroup9)
		Me.Table2.ColumnGroups.Add(tableGroup10)
		Me.Table2.ColumnGroups.Add(tableGroup11)
		Me.Table2.ColumnGroups.Add(tableGroup12)
		Me.Table2.ColumnGroups.Add(tableGroup13)
		Me.Table2.ColumnGroups.Add(tableGroup14)
		Me.Table2.ColumnGroups.Add(tableGroup15)
		Me.Table2.ColumnGroups.Add(tableGroup16)
		Me.Table2.ColumnGroups.Add(tableGroup17)
		Me.Table2.ColumnGroups.Add(tableGroup18)
		Me.Table2.ColumnGroups.Add(tableGroup19)
		Me.Table2.ColumnGroups.Add(tableGroup20)
		Me.Table2.ColumnGroups.Add(tableGroup21)
		Me.Table2.ColumnGroups.Add(tableGroup22)
		Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox64, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox90, Me.TextBox91, Me.TextBox137, Me.TextBox176, Me.TextBox178, Me.TextBox147, Me.TextBox92, Me.TextBox106, Me.TextBox28, Me.TextBox133, Me.TextBox105, Me.TextBox104, Me.TextBox102, Me.TextBox103, Me.TextBox98, Me.TextBox99, Me.TextBox101, Me.TextBox100, Me.TextBox93, Me.TextBox97, Me.TextBox61, Me.TextBox126, Me.TextBox175, Me.TextBox177, Me.TextBox124, Me.TextBox63, Me.TextBox150, Me.TextBox135})
		Me.Table2.KeepTogether = False
		Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.067708238959312439R))
		Me.Table2.Name = "Table2"
		tableGroup23.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
		tableGroup23.Name = "DetailGroup"
		Me.Table2.RowGroups.Add(tableGroup23)
		Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.80909729003906R), Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R))
		Me.Table2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.Table2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		'
		'TextBox64
		'
		whenTrue29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
		whenTrue29.StopIfTrue = True
		whenTrue29.Style.Color = System.Drawing.Color.Navy
		whenTrue29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox64.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {whenTrue29})
		Me.TextBox64.KeepTogether = False
		Me.TextBox64.Name = "TextBox64"
		Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
		Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox64.Value = "= Fields.Idade"
		'
		'TextBox66
		'
		Me.TextBox66.CanGrow = False
		whenTrue30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
		whenTrue30.StopIfTrue = True
		whenTrue30.Style.Color = System.Drawing.Color.Navy
		whenTrue30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {whenTrue30})
		Me.TextBox66.KeepTogether = False
		Me.TextBox66.Multiline = False
		Me.TextBox66.Name = "TextBox66"
		Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox66.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox66.StyleName = ""
		Me.TextBox66.Value = "=Fields.Disc16"
		'
		'TextBox67
		'
		Me.TextBox67.CanGrow = False
		whenTrue31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
		whenTrue31.StopIfTrue = True
		whenTrue31.Style.Color = System.Drawing.Color.Navy
		whenTrue31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {whenTrue31})
		Me.TextBox67.KeepTogether = False
		Me.TextBox67.Multiline = False
		Me.TextBox67.Name = "TextBox67"
		Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox67.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox67.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox67.StyleName = ""
		Me.TextBox67.Value = "=Fields.Disc17"
		'
		'TextBox68
		'
		Me.TextBox68.CanGrow = False
		whenTrue32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
		whenTrue32.StopIfTrue = True
		whenTrue32.Style.Color = System.Drawing.Color.Navy
		whenTrue32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {whenTrue32})
		Me.TextBox68.KeepTogether = False
		Me.TextBox68.Multiline = False
		Me.TextBox68.Name = "TextBox68"
		Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox68.StyleName = ""
		Me.TextBox68.Value = "=Fields.Disc18"
		'
		'TextBox69
		'
		Me.TextBox69.CanGrow = False
		whenTrue33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
		whenTrue33.StopIfTrue = True
		whenTrue33.Style.Color = System.Drawing.Color.Navy
		whenTrue33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {whenTrue33})
		Me.TextBox69.KeepTogether = False
		Me.TextBox69.Multiline = False
		Me.TextBox69.Name = "TextBox69"
		Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox69.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox69.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox69.StyleName = ""
		Me.TextBox69.Value = "=Fields.Disc19"
		'
		'TextBox70
		'
		Me.TextBox70.CanGrow = False
		whenTrue34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
		whenTrue34.StopIfTrue = True
		whenTrue34.Style.Color = System.Drawing.Color.Navy
		whenTrue34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {whenTrue34})
		Me.TextBox70.KeepTogether = False
		Me.TextBox70.Multiline = False
		Me.TextBox70.Name = "TextBox70"
		Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox70.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox70.StyleName = ""
		Me.TextBox70.Value = "=Fields.Disc20"
		'
		'TextBox71
		'
		Me.TextBox71.CanGrow = False
	End Sub

End Class
End Namespace
