Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart14()
        Dim formattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup201 As New Telerik.Reporting.TableGroup()
        Dim tableGroup204 As New Telerik.Reporting.TableGroup()
        Dim tableGroup208 As New Telerik.Reporting.TableGroup()
        Dim tableGroup202 As New Telerik.Reporting.TableGroup()
        Dim tableGroup207 As New Telerik.Reporting.TableGroup()
        Dim tableGroup211 As New Telerik.Reporting.TableGroup()
        Dim tableGroup212 As New Telerik.Reporting.TableGroup()
        Dim tableGroup216 As New Telerik.Reporting.TableGroup()
        Dim tableGroup217 As New Telerik.Reporting.TableGroup()
        Dim tableGroup206 As New Telerik.Reporting.TableGroup()
        Dim tableGroup203 As New Telerik.Reporting.TableGroup()
        Dim tableGroup209 As New Telerik.Reporting.TableGroup()
        Dim tableGroup210 As New Telerik.Reporting.TableGroup()
        Dim tableGroup213 As New Telerik.Reporting.TableGroup()
        Dim tableGroup214 As New Telerik.Reporting.TableGroup()
        Dim tableGroup215 As New Telerik.Reporting.TableGroup()
        Dim tableGroup205 As New Telerik.Reporting.TableGroup()
        Dim tableGroup218 As New Telerik.Reporting.TableGroup()
        Dim tableGroup224 As New Telerik.Reporting.TableGroup()
        Dim tableGroup225 As New Telerik.Reporting.TableGroup()
        Dim tableGroup226 As New Telerik.Reporting.TableGroup()
        Dim tableGroup227 As New Telerik.Reporting.TableGroup()
        Dim tableGroup228 As New Telerik.Reporting.TableGroup()
        Dim tableGroup238 As New Telerik.Reporting.TableGroup()
        Dim tableGroup239 As New Telerik.Reporting.TableGroup()
        Dim tableGroup242 As New Telerik.Reporting.TableGroup()
        Dim tableGroup243 As New Telerik.Reporting.TableGroup()
        Dim tableGroup244 As New Telerik.Reporting.TableGroup()
        Dim tableGroup245 As New Telerik.Reporting.TableGroup()
        Dim tableGroup246 As New Telerik.Reporting.TableGroup()
        Dim tableGroup241 As New Telerik.Reporting.TableGroup()
        Dim tableGroup247 As New Telerik.Reporting.TableGroup()
        Dim tableGroup252 As New Telerik.Reporting.TableGroup()
        Dim tableGroup253 As New Telerik.Reporting.TableGroup()
        Dim tableGroup254 As New Telerik.Reporting.TableGroup()
        Dim tableGroup255 As New Telerik.Reporting.TableGroup()
        Dim tableGroup256 As New Telerik.Reporting.TableGroup()
        Dim tableGroup265 As New Telerik.Reporting.TableGroup()
        Dim tableGroup266 As New Telerik.Reporting.TableGroup()
        Dim tableGroup267 As New Telerik.Reporting.TableGroup()
        Dim tableGroup268 As New Telerik.Reporting.TableGroup()
        Dim tableGroup269 As New Telerik.Reporting.TableGroup()
        Dim tableGroup270 As New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As New Telerik.Reporting.TableGroup()
        Dim tableGroup257 As New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As New Telerik.Reporting.TableGroup()
        Dim tableGroup248 As New Telerik.Reporting.TableGroup()
        Dim tableGroup249 As New Telerik.Reporting.TableGroup()
        Dim tableGroup250 As New Telerik.Reporting.TableGroup()
        Dim tableGroup251 As New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As New Telerik.Reporting.TableGroup()
        Dim tableGroup259 As New Telerik.Reporting.TableGroup()
        Dim tableGroup258 As New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As New Telerik.Reporting.TableGroup()
        '
        'TextBox233
        '
        Me.TextBox233.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox233.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox233.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox233.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.Color = System.Drawing.Color.Navy
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "= Fields.Disc26"
        '
        'TextBox235
        '
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox235.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox235.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox235.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox235.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox235.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.Color = System.Drawing.Color.Navy
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = "= Fields.TipoFormacao26"
        '
        'TextBox237
        '
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox237.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox237.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox237.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox237.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.Color = System.Drawing.Color.Navy
        Me.TextBox237.Style.Font.Name = "Arial"
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox237.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox237.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.Value = "FJ"
        '
        'TextBox241
        '
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox241.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox241.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox241.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox241.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox241.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox241.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.Color = System.Drawing.Color.Navy
        Me.TextBox241.Style.Font.Name = "Arial"
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox241.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox241.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "FI"
        '
        'TextBox243
        '
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox243.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox243.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox243.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox243.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox243.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.Color = System.Drawing.Color.Navy
        Me.TextBox243.Style.Font.Name = "Arial"
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox243.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox243.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "CF"
        '
        'TextBox245
        '
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox245.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox245.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox245.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox245.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox245.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.Color = System.Drawing.Color.Navy
        Me.TextBox245.Style.Font.Name = "Arial"
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox245.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox245.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "CI"
        '
        'TextBox246
        '
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox246.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox246.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox246.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox246.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox246.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox246.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.Color = System.Drawing.Color.Navy
        Me.TextBox246.Style.Font.Name = "Arial"
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox246.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox246.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "AV"
        '
        'TextBox247
        '
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox247.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox247.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox247.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox247.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox247.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox247.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox247.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.Color = System.Drawing.Color.Navy
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "= Fields.Disc27"
        '
        'TextBox249
        '
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox249.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox249.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox249.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox249.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox249.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.Color = System.Drawing.Color.Navy
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = "= Fields.TipoFormacao27"
        '
        'TextBox251
        '
        Me.TextBox251.Angle = 270.0R
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox251.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox251.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox251.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox251.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox251.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.Color = System.Drawing.Color.Navy
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox251.Value = "= Fields.TxtProva"
        '
        'TextBox253
        '
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox253.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox253.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox253.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox253.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox253.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.Color = System.Drawing.Color.Navy
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "Averbamentos"
        '
        'TextBox255
        '
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox255.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox255.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox255.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox255.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.Color = System.Drawing.Color.Navy
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'formattingRule1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule1.Style.Visible = False
        '
        'formattingRule2
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde18Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule2.Style.Visible = False
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'Table3
        '
        Me.Table3.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Notas")})
        Me.Table3.Body.Columns.AddRange(New Telerik.Reporting.TableBodyColumn() {New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000004768371582R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.85874992608904052R))})
        Me.Table3.Body.Rows.AddRange(New Telerik.Reporting.TableBodyRow() {New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R))})
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox256)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox257)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox258)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox259)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox260)
        Me.Table3.Body.SetCellContent(0, 49, Me.TextBox261)
        Me.Table3.Body.SetCellContent(0, 48, Me.TextBox262)
        Me.Table3.Body.SetCellContent(0, 47, Me.TextBox263)
        Me.Table3.Body.SetCellContent(0, 46, Me.TextBox264)
        Me.Table3.Body.SetCellContent(0, 45, Me.TextBox265)
        Me.Table3.Body.SetCellContent(0, 44, Me.TextBox266)
        Me.Table3.Body.SetCellContent(0, 43, Me.TextBox267)
        Me.Table3.Body.SetCellContent(0, 42, Me.TextBox268)
        Me.Table3.Body.SetCellContent(0, 41, Me.TextBox269)
        Me.Table3.Body.SetCellContent(0, 40, Me.TextBox270)
        Me.Table3.Body.SetCellContent(0, 39, Me.TextBox271)
        Me.Table3.Body.SetCellContent(0, 38, Me.TextBox272)
        Me.Table3.Body.SetCellContent(0, 37, Me.TextBox273)
        Me.Table3.Body.SetCellContent(0, 36, Me.TextBox274)
        Me.Table3.Body.SetCellContent(0, 35, Me.TextBox275)
        Me.Table3.Body.SetCellContent(0, 34, Me.TextBox276)
        Me.Table3.Body.SetCellContent(0, 33, Me.TextBox277)
        Me.Table3.Body.SetCellContent(0, 32, Me.TextBox278)
        Me.Table3.Body.SetCellContent(0, 31, Me.TextBox279)
        Me.Table3.Body.SetCellContent(0, 30, Me.TextBox280)
        Me.Table3.Body.SetCellContent(0, 29, Me.TextBox281)
        Me.Table3.Body.SetCellContent(0, 28, Me.TextBox282)
        Me.Table3.Body.SetCellContent(0, 27, Me.TextBox283)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox284)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox285)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox286)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox287)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox288)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox289)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox290)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox291)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox292)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox293)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox294)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox295)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox296)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox297)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox298)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox299)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox300)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox301)
        Me.Table3.Body.SetCellContent(0, 23, Me.TextBox302)
        Me.Table3.Body.SetCellContent(0, 24, Me.TextBox303)
        Me.Table3.Body.SetCellContent(0, 25, Me.TextBox304)
        Me.Table3.Body.SetCellContent(0, 26, Me.TextBox305)
        tableGroup201.ReportItem = Me.TextBox306
        tableGroup204.ReportItem = Me.TextBox307
        tableGroup207.Name = "Group6"
        tableGroup207.ReportItem = Me.TextBox308
        tableGroup211.Name = "Group4"
        tableGroup211.ReportItem = Me.TextBox309
        tableGroup212.Name = "Group8"
        tableGroup212.ReportItem = Me.TextBox310
        tableGroup216.Name = "Group11"
        tableGroup216.ReportItem = Me.TextBox311
        tableGroup217.Name = "Group14"
        tableGroup217.ReportItem = Me.TextBox312
        tableGroup202.ChildGroups.Add(tableGroup207)
        tableGroup202.ChildGroups.Add(tableGroup211)
        tableGroup202.ChildGroups.Add(tableGroup212)
        tableGroup202.ChildGroups.Add(tableGroup216)
        tableGroup202.ChildGroups.Add(tableGroup217)
        tableGroup202.Name = "Group3"
        tableGroup202.ReportItem = Me.TextBox313
        tableGroup208.ChildGroups.Add(tableGroup202)
        tableGroup208.ReportItem = Me.TextBox314
        tableGroup209.Name = "Group5"
        tableGroup209.ReportItem = Me.TextBox315
        tableGroup210.Name = "Group10"
        tableGroup210.ReportItem = Me.TextBox316
        tableGroup213.Name = "Group15"
        tableGroup213.ReportItem = Me.TextBox317
        tableGroup214.Name = "Group18"
        tableGroup214.ReportItem = Me.TextBox318
        tableGroup215.Name = "Group21"
        tableGroup215.ReportItem = Me.TextBox319
        tableGroup203.ChildGroups.Add(tableGroup209)
        tableGroup203.ChildGroups.Add(tableGroup210)
        tableGroup203.ChildGroups.Add(tableGroup213)
        tableGroup203.ChildGroups.Add(tableGroup214)
        tableGroup203.ChildGroups.Add(tableGroup215)
        tableGroup203.Name = "Group2"
        tableGroup203.ReportItem = Me.TextBox556
        tableGroup206.ChildGroups.Add(tableGroup203)
        tableGroup206.Name = "Group1"
        tableGroup206.ReportItem = Me.TextBox321
        tableGroup224.Name = "Group12"
        tableGroup224.ReportItem = Me.TextBox322
        tableGroup225.Name = "Group17"
        tableGroup225.ReportItem = Me.TextBox323
        tableGroup226.Name = "Group22"
        tableGroup226.ReportItem = Me.TextBox324
        tableGroup227.Name = "Group25"
        tableGroup227.ReportItem = Me.TextBox325
        tableGroup228.Name = "Group28"
        tableGroup228.ReportItem = Me.TextBox326
        tableGroup218.ChildGroups.Add(tableGroup224)
        tableGroup218.ChildGroups.Add(tableGroup225)
        tableGroup218.ChildGroups.Add(tableGroup226)
        tableGroup218.ChildGroups.Add(tableGroup227)
        tableGroup218.ChildGroups.Add(tableGroup228)
        tableGroup218.Name = "Group9"
        tableGroup218.ReportItem = Me.TextBox327
        tableGroup205.ChildGroups.Add(tableGroup218)
        tableGroup205.Name = "Group7"
        tableGroup205.ReportItem = Me.TextBox328
        tableGroup242.Name = "Group19"
        tableGroup242.ReportItem = Me.TextBox329
        tableGroup243.Name = "Group24"
        tableGroup243.ReportItem = Me.TextBox330
        tableGroup244.Name = "Group29"
        tableGroup244.ReportItem = Me.TextBox331
        tableGroup245.Name = "Group32"
        tableGroup245.ReportItem = Me.TextBox332
        tableGroup246.Name = "Group35"
        tableGroup246.ReportItem = Me.TextBox333
        tableGroup239.ChildGroups.Add(tableGroup242)
        tableGroup239.ChildGroups.Add(tableGroup243)
        tableGroup239.ChildGroups.Add(tableGroup244)
        tableGroup239.ChildGroups.Add(tableGroup245)
        tableGroup239.ChildGroups.Add(tableGroup246)
        tableGroup239.Name = "Group16"
        tableGroup239.ReportItem = Me.TextBox334
        tableGroup238.ChildGroups.Add(tableGroup239)
        tableGroup238.Name = "Group13"
        tableGroup238.ReportItem = Me.TextBox335
        tableGroup252.Name = "Group26"
        tableGroup252.ReportItem = Me.TextBox336
        tableGroup253.Name = "Group31"
        tableGroup253.ReportItem = Me.TextBox337
        tableGroup254.Name = "Group36"
        tableGroup254.ReportItem = Me.TextBox338
        tableGroup255.Name = "Group39"
        tableGroup255.ReportItem = Me.TextBox339
        tableGroup256.Name = "Group42"
        tableGroup256.ReportItem = Me.TextBox340
        tableGroup247.ChildGroups.Add(tableGroup252)
        tableGroup247.ChildGroups.Add(tableGroup253)
        tableGroup247.ChildGroups.Add(tableGroup254)
        tableGroup247.ChildGroups.Add(tableGroup255)
        tableGroup247.ChildGroups.Add(tableGroup256)
        tableGroup247.Name = "Group23"
        tableGroup247.ReportItem = Me.TextBox341
        tableGroup241.ChildGroups.Add(tableGroup247)
        tableGroup241.Name = "Group20"
        tableGroup241.ReportItem = Me.TextBox342
        tableGroup267.Name = "Group33"
        tableGroup267.ReportItem = Me.TextBox343
        tableGroup268.Name = "Group38"
        tableGroup268.ReportItem = Me.TextBox344
        tableGroup269.Name = "Group43"
        tableGroup269.ReportItem = Me.TextBox345
        tableGroup270.Name = "Group46"
        tableGroup270.ReportItem = Me.TextBox346
        tableGroup1.Name = "Group49"
        tableGroup1.ReportItem = Me.TextBox347
        tableGroup266.ChildGroups.Add(tableGroup267)
        tableGroup266.ChildGroups.Add(tableGroup268)
        tableGroup266.ChildGroups.Add(tableGroup269)
        tableGroup266.ChildGroups.Add(tableGroup270)
        tableGroup266.ChildGroups.Add(tableGroup1)
        tableGroup266.Name = "Group30"
        tableGroup266.ReportItem = Me.TextBox348
        tableGroup265.ChildGroups.Add(tableGroup266)
        tableGroup265.Name = "Group27"
        tableGroup265.ReportItem = Me.TextBox349
        tableGroup4.Name = "Group40"
        tableGroup4.ReportItem = Me.TextBox350
        tableGroup5.Name = "Group45"
        tableGroup5.ReportItem = Me.TextBox351
        tableGroup6.Name = "Group50"
        tableGroup6.ReportItem = Me.TextBox352
        tableGroup7.Name = "Group53"
        tableGroup7.ReportItem = Me.TextBox353
        tableGroup8.Name = "Group56"
        tableGroup8.ReportItem = Me.TextBox354
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.ChildGroups.Add(tableGroup5)
        tableGroup3.ChildGroups.Add(tableGroup6)
        tableGroup3.ChildGroups.Add(tableGroup7)
        tableGroup3.ChildGroups.Add(tableGroup8)
        tableGroup3.Name = "Group37"
        tableGroup3.ReportItem = Me.TextBox355
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.Name = "Group34"
        tableGroup2.ReportItem = Me.TextBox356
        tableGroup248.Name = "Group47"
        tableGroup248.ReportItem = Me.TextBox357
        tableGroup249.Name = "Group52"
        tableGroup249.ReportItem = Me.TextBox358
        tableGroup250.Name = "Group57"
        tableGroup250.ReportItem = Me.TextBox359
        tableGroup251.Name = "Group60"
        tableGroup251.ReportItem = Me.TextBox360
        tableGroup9.Name = "Group63"
        tableGroup9.ReportItem = Me.TextBox361
        tableGroup10.ChildGroups.Add(tableGroup248)
        tableGroup10.ChildGroups.Add(tableGroup249)
        tableGroup10.ChildGroups.Add(tableGroup250)
        tableGroup10.ChildGroups.Add(tableGroup251)
        tableGroup10.ChildGroups.Add(tableGroup9)
        tableGroup10.Name = "Group44"
        tableGroup10.ReportItem = Me.TextBox362
        tableGroup257.ChildGroups.Add(tableGroup10)
        tableGroup257.Name = "Group41"
        tableGroup257.ReportItem = Me.TextBox363
        tableGroup11.Name = "Group54"
        tableGroup11.ReportItem = Me.TextBox364
        tableGroup12.Name = "Group59"
        tableGroup12.ReportItem = Me.TextBox365
        tableGroup13.Name = "Group64"
        tableGroup13.ReportItem = Me.TextBox366
        tableGroup14.Name = "Group67"
        tableGroup14.ReportItem = Me.TextBox367
        tableGroup15.Name = "Group70"
        tableGroup15.ReportItem = Me.TextBox368
        tableGroup258.ChildGroups.Add(tableGroup11)
        tableGroup258.ChildGroups.Add(tableGroup12)
        tableGroup258.ChildGroups.Add(tableGroup13)
        tableGroup258.ChildGroups.Add(tableGroup14)
        tableGroup258.ChildGroups.Add(tableGroup15)
        tableGroup258.Name = "Group51"
        tableGroup258.ReportItem = Me.TextBox369
        tableGroup259.ChildGroups.Add(tableGroup258)
        tableGroup259.Name = "Group48"
        tableGroup259.ReportItem = Me.TextBox370
        tableGroup16.Name = "Group55"
        tableGroup16.ReportItem = Me.TextBox371
        tableGroup17.Name = "Group58"
        tableGroup17.ReportItem = Me.TextBox372
        tableGroup18.Name = "Group61"
        tableGroup18.ReportItem = Me.TextBox373
        Me.Table3.ColumnGroups.Add(tableGroup201)
        Me.Table3.ColumnGroups.Add(tableGroup204)
        Me.Table3.ColumnGroups.Add(tableGroup208)
        Me.Table3.ColumnGroups.Add(tableGroup206)
        Me.Table3.ColumnGroups.Add(tableGroup205)
        Me.Table3.ColumnGroups.Add(tableGroup238)
        Me.Table3.ColumnGroups.Add(tableGroup241)
        Me.Table3.ColumnGroups.Add(tableGroup265)
        Me.Table3.ColumnGroups.Add(tableGroup2)
        Me.Table3.ColumnGroups.Add(tableGroup257)
        Me.Table3.ColumnGroups.Add(tableGroup259)
        Me.Table3.ColumnGroups.Add(tableGroup16)
        Me.Table3.ColumnGroups.Add(tableGroup17)
        Me.Table3.ColumnGroups.Add(tableGroup18)
    End Sub
End Class
End Namespace
