Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalSemAlineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox673
        '
        Me.TextBox673.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox673.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox673.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox673.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox673.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox673.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox673.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox673.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox673.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.3!)
        Me.TextBox673.Style.Color = System.Drawing.Color.Navy
        Me.TextBox673.Style.Font.Bold = False
        Me.TextBox673.Style.Font.Name = "Arial"
        Me.TextBox673.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox673.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox673.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox673.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox673.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox673.Value = "FI"
        '
        'TextBox674
        '
        Me.TextBox674.Name = "TextBox674"
        Me.TextBox674.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox674.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox674.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox674.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox674.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox674.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox674.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox674.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox674.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.3!)
        Me.TextBox674.Style.Color = System.Drawing.Color.Navy
        Me.TextBox674.Style.Font.Bold = True
        Me.TextBox674.Style.Font.Name = "Arial"
        Me.TextBox674.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox674.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox674.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox674.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox674.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox674.Value = "CF"
        '
        'TextBox675
        '
        Me.TextBox675.Name = "TextBox675"
        Me.TextBox675.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox675.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox675.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox675.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox675.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox675.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox675.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox675.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox675.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.3!)
        Me.TextBox675.Style.Color = System.Drawing.Color.Navy
        Me.TextBox675.Style.Font.Bold = True
        Me.TextBox675.Style.Font.Name = "Arial"
        Me.TextBox675.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox675.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox675.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox675.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox675.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox675.Value = "CIF"
        '
        'TextBox676
        '
        Me.TextBox676.Name = "TextBox676"
        Me.TextBox676.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox676.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox676.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox676.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox676.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox676.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox676.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox676.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox676.Style.Color = System.Drawing.Color.Navy
        Me.TextBox676.Style.Font.Bold = True
        Me.TextBox676.Style.Font.Name = "Arial"
        Me.TextBox676.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox676.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox676.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox676.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox676.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox676.Value = "AV"
        '
        'TextBox677
        '
        Me.TextBox677.Name = "TextBox677"
        Me.TextBox677.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox677.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox677.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox677.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox677.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox677.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox677.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox677.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox677.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox677.Style.Color = System.Drawing.Color.Navy
        Me.TextBox677.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox677.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox677.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox677.Value = "= Fields.Disc7"
        '
        'TextBox678
        '
        Me.TextBox678.Name = "TextBox678"
        Me.TextBox678.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox678.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox678.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox678.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox678.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox678.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox678.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox678.Style.Color = System.Drawing.Color.Navy
        Me.TextBox678.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox678.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox678.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox678.Value = "= Fields.TipoFormacao7"
        '
        'TextBox679
        '
        Me.TextBox679.Name = "TextBox679"
        Me.TextBox679.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox679.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox679.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox679.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox679.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox679.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox679.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox679.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox679.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.3!)
        Me.TextBox679.Style.Color = System.Drawing.Color.Navy
        Me.TextBox679.Style.Font.Bold = False
        Me.TextBox679.Style.Font.Name = "Arial"
        Me.TextBox679.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox679.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox679.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox679.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox679.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox679.Value = "FJ"
        '
        'TextBox680
        '
        Me.TextBox680.Name = "TextBox680"
        Me.TextBox680.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox680.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox680.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox680.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox680.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox680.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox680.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox680.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox680.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.3!)
        Me.TextBox680.Style.Color = System.Drawing.Color.Navy
        Me.TextBox680.Style.Font.Bold = False
        Me.TextBox680.Style.Font.Name = "Arial"
        Me.TextBox680.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox680.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox680.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox680.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox680.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox680.Value = "FI"
        '
        'TextBox681
        '
        Me.TextBox681.Name = "TextBox681"
        Me.TextBox681.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox681.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox681.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox681.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox681.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox681.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox681.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox681.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox681.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.3!)
        Me.TextBox681.Style.Color = System.Drawing.Color.Navy
        Me.TextBox681.Style.Font.Bold = True
        Me.TextBox681.Style.Font.Name = "Arial"
        Me.TextBox681.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox681.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox681.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox681.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox681.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox681.Value = "CF"
        '
        'TextBox682
        '
        Me.TextBox682.Name = "TextBox682"
        Me.TextBox682.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox682.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox682.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox682.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox682.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox682.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox682.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox682.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox682.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.3!)
        Me.TextBox682.Style.Color = System.Drawing.Color.Navy
        Me.TextBox682.Style.Font.Bold = True
        Me.TextBox682.Style.Font.Name = "Arial"
        Me.TextBox682.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox682.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox682.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox682.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox682.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox682.Value = "CIF"
        '
        'TextBox683
        '
        Me.TextBox683.Name = "TextBox683"
        Me.TextBox683.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox683.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox683.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox683.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox683.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox683.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox683.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox683.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox683.Style.Color = System.Drawing.Color.Navy
        Me.TextBox683.Style.Font.Bold = True
        Me.TextBox683.Style.Font.Name = "Arial"
        Me.TextBox683.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox683.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox683.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox683.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox683.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox683.Value = "AV"
        '
        'TextBox684
        '
        Me.TextBox684.Name = "TextBox684"
        Me.TextBox684.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox684.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox684.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox684.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox684.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox684.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox684.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox684.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox684.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox684.Style.Color = System.Drawing.Color.Navy
        Me.TextBox684.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox684.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox684.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox684.Value = "= Fields.Disc8"
        '
        'TextBox685
        '
        Me.TextBox685.Name = "TextBox685"
        Me.TextBox685.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox685.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox685.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox685.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox685.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox685.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox685.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox685.Style.Color = System.Drawing.Color.Navy
        Me.TextBox685.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox685.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox685.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox685.Value = "= Fields.TipoFormacao8"
        '
        'TextBox687
        '
        Me.TextBox687.Name = "TextBox687"
        Me.TextBox687.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999975204467773R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox687.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox687.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox687.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox687.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox687.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox687.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox687.Style.Color = System.Drawing.Color.Navy
        Me.TextBox687.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox687.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox687.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox687.Value = "Averbamentos"
        '
        'TextBox688
        '
        Me.TextBox688.Name = "TextBox688"
        Me.TextBox688.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9500001072883606R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox688.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox688.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox688.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox688.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox688.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox688.Style.Color = System.Drawing.Color.Navy
        Me.TextBox688.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox688.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox688.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox688.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'grpFooterFinalSemAlineas
        '
        Me.grpFooterFinalSemAlineas.Height = Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R)
        Me.grpFooterFinalSemAlineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.grpFooterFinalSemAlineas.KeepTogether = False
        Me.grpFooterFinalSemAlineas.Name = "grpFooterFinalSemAlineas"
        Me.grpFooterFinalSemAlineas.Style.Visible = True
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Niveis"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.560001373291016R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.260158061981201R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1809310913085938R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.180781602859497R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2338764667510986R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.15438175201416R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2337870597839355R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2337870597839355R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.154412031173706R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox590)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox686)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox689)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox690)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox691)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox692)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox693)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox694)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox695)
        TableGroup1.ReportItem = Me.TextBox696
        TableGroup2.ReportItem = Me.TextBox697
        TableGroup3.ReportItem = Me.TextBox698
        TableGroup4.Name = "Group1"
        TableGroup4.ReportItem = Me.TextBox699
        TableGroup5.Name = "Group2"
        TableGroup5.ReportItem = Me.TextBox711
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.TextBox712
        TableGroup7.Name = "Group4"
        TableGroup7.ReportItem = Me.TextBox713
        TableGroup8.Name = "group35"
        TableGroup8.ReportItem = Me.TextBox714
        TableGroup9.Name = "Group8"
        TableGroup9.ReportItem = Me.TextBox715
        Me.Table5.ColumnGroups.Add(TableGroup1)
        Me.Table5.ColumnGroups.Add(TableGroup2)
        Me.Table5.ColumnGroups.Add(TableGroup3)
        Me.Table5.ColumnGroups.Add(TableGroup4)
        Me.Table5.ColumnGroups.Add(TableGroup5)
        Me.Table5.ColumnGroups.Add(TableGroup6)
        Me.Table5.ColumnGroups.Add(TableGroup7)
        Me.Table5.ColumnGroups.Add(TableGroup8)
        Me.Table5.ColumnGroups.Add(TableGroup9)
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        Me.Table5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox590, Me.TextBox686, Me.TextBox689, Me.TextBox690, Me.TextBox691, Me.TextBox692, Me.TextBox693, Me.TextBox694, Me.TextBox695, Me.TextBox696, Me.TextBox697, Me.TextBox698, Me.TextBox699, Me.TextBox711, Me.TextBox712, Me.TextBox713, Me.TextBox714, Me.TextBox715})
        Me.Table5.KeepTogether = True
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9499972462654114R), Telerik.Reporting.Drawing.Unit.Cm(0.29990094900131226R))
        Me.Table5.Name = "Table5"
        TableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(TableGroup)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.192115783691406R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R))
        '
        'TextBox590
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaNivel, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        FormattingRule2.Style.Font.Bold = True
        Me.TextBox590.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox590.Name = "TextBox590"
        Me.TextBox590.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox590.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox590.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox590.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox590.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox590.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox590.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox590.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox590.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox590.Value = "= Fields.Niveis"
        '
        'TextBox686
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox686.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox686.Name = "TextBox686"
        Me.TextBox686.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.260157823562622R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox686.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox686.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox686.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox686.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox686.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox686.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox686.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox686.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox686.Value = "= Fields.Disc1"
        '
        'TextBox689
        '
        Me.TextBox689.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox689.Name = "TextBox689"
        Me.TextBox689.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1809306144714355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox689.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox689.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox689.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox689.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox689.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox689.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox689.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox689.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox689.Value = "= Fields.Disc2"
        '
        'TextBox690
        '
        Me.TextBox690.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox690.Name = "TextBox690"
        Me.TextBox690.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.180781602859497R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox690.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox690.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox690.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox690.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox690.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox690.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox690.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox690.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox690.StyleName = ""
        Me.TextBox690.Value = "= Fields.Disc3"
        '
        'TextBox691
        '
        Me.TextBox691.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox691.Name = "TextBox691"
        Me.TextBox691.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2338764667510986R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox691.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox691.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox691.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox691.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox691.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox691.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox691.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox691.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox691.StyleName = ""
        Me.TextBox691.Value = "= Fields.Disc4"
        '
        'TextBox692
        '
        Me.TextBox692.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox692.Name = "TextBox692"
        Me.TextBox692.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.154381513595581R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox692.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox692.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox692.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox692.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox692.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox692.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox692.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox692.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox692.StyleName = ""
        Me.TextBox692.Value = "= Fields.Disc5"
        '
        'TextBox693
        '
        Me.TextBox693.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox693.Name = "TextBox693"
        Me.TextBox693.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2337870597839355R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox693.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox693.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox693.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox693.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox693.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox693.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox693.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox693.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox693.StyleName = ""
        Me.TextBox693.Value = "= Fields.Disc6"
        '
        'TextBox694
        '
        Me.TextBox694.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox694.Name = "TextBox694"
        Me.TextBox694.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.154411792755127R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox694.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox694.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox694.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox694.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox694.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox694.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox694.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox694.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox694.StyleName = ""
        Me.TextBox694.Value = "= Fields.Disc8"
        '
        'TextBox695
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox695.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox695.Name = "TextBox695"
        Me.TextBox695.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2337868213653564R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox695.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox695.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox695.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox695.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox695.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox695.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox695.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox695.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox695.StyleName = ""
        Me.TextBox695.Value = "= Fields.Disc7"
        '
        'grpHeaderFinalSemAlineas
        '
        Me.grpHeaderFinalSemAlineas.Height = Telerik.Reporting.Drawing.Unit.Cm(1.540198564529419R)
        Me.grpHeaderFinalSemAlineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.grpHeaderFinalSemAlineas.KeepTogether = False
        Me.grpHeaderFinalSemAlineas.Name = "grpHeaderFinalSemAlineas"
        Me.grpHeaderFinalSemAlineas.Style.Visible = True
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDados"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9499976634979248R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.555836200714111R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
    End Sub
End Class
End Namespace
