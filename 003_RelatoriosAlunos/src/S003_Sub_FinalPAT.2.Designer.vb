Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalPAT
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox439
        '
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox439.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox439.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox439.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox439.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox439.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox439.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox439.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox439.Style.Color = System.Drawing.Color.Navy
        Me.TextBox439.Style.Font.Bold = False
        Me.TextBox439.Style.Font.Name = "Arial"
        Me.TextBox439.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox439.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox439.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox439.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox439.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox439.Value = "FI"
        '
        'TextBox440
        '
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox440.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox440.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox440.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox440.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox440.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox440.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox440.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox440.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox440.Style.Color = System.Drawing.Color.Navy
        Me.TextBox440.Style.Font.Bold = True
        Me.TextBox440.Style.Font.Name = "Arial"
        Me.TextBox440.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox440.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox440.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox440.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox440.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox440.Value = "CF"
        '
        'TextBox441
        '
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox441.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox441.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox441.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox441.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox441.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox441.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox441.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox441.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox441.Style.Color = System.Drawing.Color.Navy
        Me.TextBox441.Style.Font.Bold = True
        Me.TextBox441.Style.Font.Name = "Arial"
        Me.TextBox441.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox441.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox441.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox441.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox441.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox441.Value = "CIF"
        '
        'TextBox442
        '
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox442.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox442.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox442.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox442.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox442.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox442.Style.Color = System.Drawing.Color.Navy
        Me.TextBox442.Style.Font.Bold = True
        Me.TextBox442.Style.Font.Name = "Arial"
        Me.TextBox442.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox442.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox442.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox442.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.Value = "AV"
        '
        'TextBox444
        '
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox444.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox444.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox444.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox444.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox444.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox444.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox444.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox444.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox444.Style.Color = System.Drawing.Color.Navy
        Me.TextBox444.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox444.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox444.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox444.Value = "= Fields.Disc7"
        '
        'TextBox445
        '
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox445.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox445.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox445.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox445.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox445.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox445.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox445.Style.Color = System.Drawing.Color.Navy
        Me.TextBox445.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox445.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox445.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox445.Value = "= Fields.TipoFormacao7"
        '
        'TextBox381
        '
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox381.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox381.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox381.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox381.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox381.Style.Color = System.Drawing.Color.Navy
        Me.TextBox381.Style.Font.Bold = False
        Me.TextBox381.Style.Font.Name = "Arial"
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox381.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox381.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "FJ"
        '
        'TextBox382
        '
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox382.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox382.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox382.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox382.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox382.Style.Color = System.Drawing.Color.Navy
        Me.TextBox382.Style.Font.Bold = False
        Me.TextBox382.Style.Font.Name = "Arial"
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox382.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox382.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox382.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = "FI"
        '
        'TextBox385
        '
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox385.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox385.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox385.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox385.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox385.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox385.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox385.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox385.Style.Color = System.Drawing.Color.Navy
        Me.TextBox385.Style.Font.Bold = True
        Me.TextBox385.Style.Font.Name = "Arial"
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox385.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox385.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox385.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.Value = "CF"
        '
        'TextBox386
        '
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox386.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox386.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox386.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox386.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox386.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox386.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox386.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox386.Style.Color = System.Drawing.Color.Navy
        Me.TextBox386.Style.Font.Bold = True
        Me.TextBox386.Style.Font.Name = "Arial"
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox386.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox386.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.Value = "CIF"
        '
        'TextBox402
        '
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox402.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox402.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox402.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox402.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox402.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox402.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox402.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox402.Style.Color = System.Drawing.Color.Navy
        Me.TextBox402.Style.Font.Bold = True
        Me.TextBox402.Style.Font.Name = "Arial"
        Me.TextBox402.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox402.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox402.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox402.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox402.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox402.Value = "AV"
        '
        'TextBox380
        '
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox380.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox380.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox380.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox380.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox380.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox380.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox380.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox380.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox380.Style.Color = System.Drawing.Color.Navy
        Me.TextBox380.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox380.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox380.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox380.Value = "= Fields.Disc8"
        '
        'TextBox384
        '
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox384.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox384.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox384.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox384.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox384.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox384.Style.Color = System.Drawing.Color.Navy
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox384.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.Value = "= Fields.TipoFormacao8"
        '
        'TextBox446
        '
        Me.TextBox446.Angle = 0.0R
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox446.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox446.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox446.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox446.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox446.Style.Color = System.Drawing.Color.Navy
        Me.TextBox446.Style.Font.Bold = False
        Me.TextBox446.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox446.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox446.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox446.Value = "= Fields.TxtProva"
        '
        'TextBox447
        '
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox447.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox447.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox447.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox447.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox447.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox447.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox447.Style.Color = System.Drawing.Color.Navy
        Me.TextBox447.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox447.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox447.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox447.Value = "Averbamentos"
        '
        'TextBox448
        '
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox448.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox448.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox448.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox448.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox448.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox448.Style.Color = System.Drawing.Color.Navy
        Me.TextBox448.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox448.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox448.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox448.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'grpFooterFinalPAT
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule9.Style.Visible = False
        Me.grpFooterFinalPAT.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.grpFooterFinalPAT.Height = Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R)
        Me.grpFooterFinalPAT.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6})
        Me.grpFooterFinalPAT.KeepTogether = False
        Me.grpFooterFinalPAT.Name = "grpFooterFinalPAT"
        Me.grpFooterFinalPAT.Style.Visible = True
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Niveis"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.890000343322754R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2021265029907227R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.202334403991699R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1890196800231934R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.202302932739258R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2023067474365234R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1758172512054443R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2155046463012695R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1890459060668945R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox232)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox337)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox383)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox443)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox449)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox450)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox451)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox452)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox461)
        TableGroup15.ReportItem = Me.TextBox453
        TableGroup16.ReportItem = Me.TextBox454
        TableGroup17.ReportItem = Me.TextBox455
        TableGroup18.Name = "Group1"
        TableGroup18.ReportItem = Me.TextBox456
        TableGroup19.Name = "Group2"
        TableGroup19.ReportItem = Me.TextBox457
        TableGroup20.Name = "Group3"
        TableGroup20.ReportItem = Me.TextBox458
        TableGroup21.Name = "Group4"
        TableGroup21.ReportItem = Me.TextBox459
        TableGroup22.Name = "group35"
        TableGroup22.ReportItem = Me.TextBox463
        TableGroup23.Name = "Group8"
        TableGroup23.ReportItem = Me.TextBox460
        Me.Table6.ColumnGroups.Add(TableGroup15)
        Me.Table6.ColumnGroups.Add(TableGroup16)
        Me.Table6.ColumnGroups.Add(TableGroup17)
        Me.Table6.ColumnGroups.Add(TableGroup18)
        Me.Table6.ColumnGroups.Add(TableGroup19)
        Me.Table6.ColumnGroups.Add(TableGroup20)
        Me.Table6.ColumnGroups.Add(TableGroup21)
        Me.Table6.ColumnGroups.Add(TableGroup22)
        Me.Table6.ColumnGroups.Add(TableGroup23)
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraEstatistica", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule10.Style.Visible = False
        Me.Table6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox232, Me.TextBox337, Me.TextBox383, Me.TextBox443, Me.TextBox449, Me.TextBox450, Me.TextBox451, Me.TextBox452, Me.TextBox461, Me.TextBox453, Me.TextBox454, Me.TextBox455, Me.TextBox456, Me.TextBox457, Me.TextBox458, Me.TextBox459, Me.TextBox463, Me.TextBox460})
        Me.Table6.KeepTogether = True
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9762545824050903R), Telerik.Reporting.Drawing.Unit.Cm(0.29990094900131226R))
        Me.Table6.Name = "Table6"
        TableGroup24.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup24.Name = "DetailGroup"
        Me.Table6.RowGroups.Add(TableGroup24)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.468460083007812R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R))
        '
        'TextBox232
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaNivel, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule11.Style.Color = System.Drawing.Color.Navy
        FormattingRule11.Style.Font.Bold = True
        Me.TextBox232.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.890000343322754R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox232.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "= Fields.Niveis"
        '
        'TextBox337
        '
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox337.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2021267414093018R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox337.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.Value = "= Fields.Disc1"
        '
        'TextBox383
        '
        Me.TextBox383.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2023348808288574R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox383.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox383.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox383.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.Value = "= Fields.Disc2"
        '
        'TextBox443
        '
        Me.TextBox443.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1890194416046143R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox443.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox443.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox443.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox443.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox443.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox443.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox443.StyleName = ""
        Me.TextBox443.Value = "= Fields.Disc3"
        '
        'TextBox449
        '
        Me.TextBox449.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.202303171157837R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox449.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox449.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox449.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox449.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox449.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox449.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox449.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox449.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox449.StyleName = ""
        Me.TextBox449.Value = "= Fields.Disc4"
        '
        'TextBox450
        '
        Me.TextBox450.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2023062705993652R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox450.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox450.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox450.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox450.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox450.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox450.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox450.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox450.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox450.StyleName = ""
        Me.TextBox450.Value = "= Fields.Disc5"
        '
        'TextBox451
        '
        Me.TextBox451.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1758170127868652R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox451.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox451.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox451.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox451.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox451.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox451.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox451.StyleName = ""
        Me.TextBox451.Value = "= Fields.Disc6"
        '
        'TextBox452
        '
        Me.TextBox452.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1890461444854736R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox452.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox452.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox452.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox452.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox452.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox452.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox452.StyleName = ""
        Me.TextBox452.Value = "= Fields.Disc8"
        '
        'TextBox461
        '
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.PintaValores, True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox461.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13})
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2155046463012695R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox461.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox461.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox461.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox461.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    End Sub

End Class
End Namespace
