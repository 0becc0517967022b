Namespace Relatorios.Alunos
Partial Public Class EB086
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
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
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox116
        '
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox116.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox116.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox116.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.Color = System.Drawing.Color.Navy
        Me.TextBox116.Style.Font.Bold = False
        Me.TextBox116.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "T"
        '
        'TextBox110
        '
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9001023173332214R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox110.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox110.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.Color = System.Drawing.Color.Navy
        Me.TextBox110.Style.Font.Bold = False
        Me.TextBox110.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "H"
        '
        'txtJunho
        '
        Me.txtJunho.Name = "txtJunho"
        Me.txtJunho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.650102138519287R), Telerik.Reporting.Drawing.Unit.Cm(0.814791738986969R))
        Me.txtJunho.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtJunho.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtJunho.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJunho.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtJunho.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtJunho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJunho.Style.Color = System.Drawing.Color.Navy
        Me.txtJunho.Style.Font.Bold = False
        Me.txtJunho.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtJunho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJunho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJunho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJunho.StyleName = ""
        Me.txtJunho.Value = ""
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox95.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox95.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox95.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Color = System.Drawing.Color.Navy
        Me.TextBox95.Style.Font.Bold = False
        Me.TextBox95.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "T"
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9001023173332214R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox92.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox92.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Bold = False
        Me.TextBox92.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "H"
        '
        'txtJulho
        '
        Me.txtJulho.Name = "txtJulho"
        Me.txtJulho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.650102138519287R), Telerik.Reporting.Drawing.Unit.Cm(0.814791738986969R))
        Me.txtJulho.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtJulho.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtJulho.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJulho.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtJulho.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtJulho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJulho.Style.Color = System.Drawing.Color.Navy
        Me.txtJulho.Style.Font.Bold = False
        Me.txtJulho.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtJulho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJulho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJulho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJulho.StyleName = ""
        Me.txtJulho.Value = ""
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox94.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox94.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Color = System.Drawing.Color.Navy
        Me.TextBox94.Style.Font.Bold = False
        Me.TextBox94.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "T"
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9001027345657349R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox97.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox97.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Color = System.Drawing.Color.Navy
        Me.TextBox97.Style.Font.Bold = False
        Me.TextBox97.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "H"
        '
        'txtAgosto
        '
        Me.txtAgosto.Name = "txtAgosto"
        Me.txtAgosto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6501024961471558R), Telerik.Reporting.Drawing.Unit.Cm(0.814791738986969R))
        Me.txtAgosto.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAgosto.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAgosto.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAgosto.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAgosto.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAgosto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAgosto.Style.Color = System.Drawing.Color.Navy
        Me.txtAgosto.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtAgosto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAgosto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAgosto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAgosto.StyleName = ""
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999996662139893R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox35.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox35.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "T"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5820831060409546R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox121.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Color = System.Drawing.Color.Navy
        Me.TextBox121.Style.Font.Bold = False
        Me.TextBox121.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "H"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.814791738986969R))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox42.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        Me.TextBox42.Value = "Total horas"
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5556249618530273R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.920570373535156R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499996662139893R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.0010347366333R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.0010347366333R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.0010347366333R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.500000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001022338867188R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.001026153564453R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.0R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5556252598762512R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6031248569488525R)))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox45)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(1, 1, Me.TextBox73)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox74)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox76)
        Me.Table1.Body.SetCellContent(1, 4, Me.TextBox75)
        Me.Table1.Body.SetCellContent(1, 5, Me.TextBox80)
        Me.Table1.Body.SetCellContent(1, 6, Me.TextBox79)
        Me.Table1.Body.SetCellContent(1, 7, Me.TextBox77)
        Me.Table1.Body.SetCellContent(1, 8, Me.TextBox78)
        Me.Table1.Body.SetCellContent(1, 9, Me.TextBox88)
        Me.Table1.Body.SetCellContent(1, 10, Me.TextBox87)
        Me.Table1.Body.SetCellContent(1, 11, Me.TextBox85)
        Me.Table1.Body.SetCellContent(1, 12, Me.TextBox86)
        Me.Table1.Body.SetCellContent(1, 13, Me.TextBox81)
        Me.Table1.Body.SetCellContent(1, 14, Me.TextBox82)
        Me.Table1.Body.SetCellContent(1, 15, Me.TextBox84)
        Me.Table1.Body.SetCellContent(1, 16, Me.TextBox83)
        Me.Table1.Body.SetCellContent(1, 17, Me.TextBox89)
        Me.Table1.Body.SetCellContent(1, 18, Me.TextBox90)
        Me.Table1.Body.SetCellContent(1, 19, Me.TextBox101)
        Me.Table1.Body.SetCellContent(1, 20, Me.TextBox100)
        Me.Table1.Body.SetCellContent(1, 21, Me.TextBox105)
        Me.Table1.Body.SetCellContent(1, 22, Me.TextBox104)
        Me.Table1.Body.SetCellContent(1, 23, Me.TextBox102)
        Me.Table1.Body.SetCellContent(1, 24, Me.TextBox103)
        Me.Table1.Body.SetCellContent(1, 25, Me.TextBox106)
        Me.Table1.Body.SetCellContent(1, 26, Me.TextBox107)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox3
        tableGroup3.Name = "group3"
        tableGroup3.ReportItem = Me.TextBox23
        tableGroup4.Name = "group4"
        tableGroup4.ReportItem = Me.TextBox5
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.ChildGroups.Add(tableGroup4)
        tableGroup2.Name = "tableGroup1"
        tableGroup2.ReportItem = Me.txtSetembro
        tableGroup6.Name = "group14"
        tableGroup6.ReportItem = Me.TextBox29
        tableGroup7.Name = "group18"
        tableGroup7.ReportItem = Me.TextBox11
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.ChildGroups.Add(tableGroup7)
        tableGroup5.Name = "group13"
        tableGroup5.ReportItem = Me.txtOutubro
        tableGroup9.Name = "group44"
        tableGroup9.ReportItem = Me.TextBox98
        tableGroup10.Name = "group42"
        tableGroup10.ReportItem = Me.TextBox24
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.ChildGroups.Add(tableGroup10)
        tableGroup8.Name = "group43"
        tableGroup8.ReportItem = Me.txtNovembro
        tableGroup12.Name = "group40"
        tableGroup12.ReportItem = Me.TextBox124
        tableGroup13.Name = "group38"
        tableGroup13.ReportItem = Me.TextBox91
        tableGroup11.ChildGroups.Add(tableGroup12)
        tableGroup11.ChildGroups.Add(tableGroup13)
        tableGroup11.Name = "group39"
        tableGroup11.ReportItem = Me.txtDezembro
        tableGroup15.Name = "group36"
        tableGroup15.ReportItem = Me.TextBox125
        tableGroup16.Name = "group34"
        tableGroup16.ReportItem = Me.TextBox109
        tableGroup14.ChildGroups.Add(tableGroup15)
        tableGroup14.ChildGroups.Add(tableGroup16)
        tableGroup14.Name = "group35"
        tableGroup14.ReportItem = Me.txtJaneiro
        tableGroup18.Name = "group32"
        tableGroup18.ReportItem = Me.TextBox130
        tableGroup19.Name = "group30"
        tableGroup19.ReportItem = Me.TextBox112
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.ChildGroups.Add(tableGroup19)
        tableGroup17.Name = "group31"
        tableGroup17.ReportItem = Me.txtFevereiro
        tableGroup21.Name = "group28"
        tableGroup21.ReportItem = Me.TextBox131
        tableGroup22.Name = "group26"
        tableGroup22.ReportItem = Me.TextBox113
        tableGroup20.ChildGroups.Add(tableGroup21)
        tableGroup20.ChildGroups.Add(tableGroup22)
        tableGroup20.Name = "group27"
        tableGroup20.ReportItem = Me.txtMarco
        tableGroup24.Name = "group24"
        tableGroup24.ReportItem = Me.TextBox128
        tableGroup25.Name = "group22"
        tableGroup25.ReportItem = Me.TextBox118
        tableGroup23.ChildGroups.Add(tableGroup24)
        tableGroup23.ChildGroups.Add(tableGroup25)
        tableGroup23.Name = "group23"
        tableGroup23.ReportItem = Me.txtAbril
        tableGroup27.Name = "group20"
        tableGroup27.ReportItem = Me.TextBox122
        tableGroup28.Name = "group16"
        tableGroup28.ReportItem = Me.TextBox119
        tableGroup26.ChildGroups.Add(tableGroup27)
        tableGroup26.ChildGroups.Add(tableGroup28)
        tableGroup26.Name = "group19"
        tableGroup26.ReportItem = Me.txtMaio
        tableGroup30.Name = "group12"
        tableGroup30.ReportItem = Me.TextBox116
        tableGroup31.Name = "group10"
        tableGroup31.ReportItem = Me.TextBox110
        tableGroup29.ChildGroups.Add(tableGroup30)
        tableGroup29.ChildGroups.Add(tableGroup31)
        tableGroup29.Name = "group11"
        tableGroup29.ReportItem = Me.txtJunho
        tableGroup33.Name = "group8"
        tableGroup33.ReportItem = Me.TextBox95
        tableGroup34.Name = "group6"
        tableGroup34.ReportItem = Me.TextBox92
        tableGroup32.ChildGroups.Add(tableGroup33)
        tableGroup32.ChildGroups.Add(tableGroup34)
        tableGroup32.Name = "group7"
        tableGroup32.ReportItem = Me.txtJulho
        tableGroup36.Name = "group9"
        tableGroup36.ReportItem = Me.TextBox94
        tableGroup37.Name = "group17"
        tableGroup37.ReportItem = Me.TextBox97
        tableGroup35.ChildGroups.Add(tableGroup36)
        tableGroup35.ChildGroups.Add(tableGroup37)
        tableGroup35.Name = "group5"
        tableGroup35.ReportItem = Me.txtAgosto
        tableGroup39.Name = "group33"
        tableGroup39.ReportItem = Me.TextBox35
        tableGroup40.Name = "group25"
        tableGroup40.ReportItem = Me.TextBox121
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.ChildGroups.Add(tableGroup40)
        tableGroup38.Name = "group29"
        tableGroup38.ReportItem = Me.TextBox42
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup11)
        Me.Table1.ColumnGroups.Add(tableGroup14)
        Me.Table1.ColumnGroups.Add(tableGroup17)
        Me.Table1.ColumnGroups.Add(tableGroup20)
        Me.Table1.ColumnGroups.Add(tableGroup23)
        Me.Table1.ColumnGroups.Add(tableGroup26)
        Me.Table1.ColumnGroups.Add(tableGroup29)
        Me.Table1.ColumnGroups.Add(tableGroup32)
        Me.Table1.ColumnGroups.Add(tableGroup35)
        Me.Table1.ColumnGroups.Add(tableGroup38)
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox71, Me.TextBox70, Me.TextBox68, Me.TextBox69, Me.TextBox64, Me.TextBox65, Me.TextBox67, Me.TextBox66, Me.TextBox56, Me.TextBox57, Me.TextBox59, Me.TextBox58, Me.TextBox63, Me.TextBox62, Me.TextBox60, Me.TextBox61, Me.TextBox55, Me.TextBox54, Me.TextBox52, Me.TextBox53, Me.TextBox48, Me.TextBox49, Me.TextBox51, Me.TextBox50, Me.TextBox47, Me.TextBox46, Me.TextBox45, Me.TextBox2, Me.TextBox73, Me.TextBox74, Me.TextBox76, Me.TextBox75, Me.TextBox80, Me.TextBox79, Me.TextBox77, Me.TextBox78, Me.TextBox88, Me.TextBox87, Me.TextBox85, Me.TextBox86, Me.TextBox81, Me.TextBox82, Me.TextBox84, Me.TextBox83, Me.TextBox89, Me.TextBox90, Me.TextBox101, Me.TextBox100, Me.TextBox105, Me.TextBox104, Me.TextBox102, Me.TextBox103, Me.TextBox106, Me.TextBox107, Me.TextBox3, Me.txtSetembro, Me.TextBox23, Me.TextBox5, Me.txtOutubro, Me.TextBox29, Me.TextBox11, Me.txtNovembro, Me.TextBox98, Me.TextBox24, Me.txtDezembro, Me.TextBox124, Me.TextBox91, Me.txtJaneiro, Me.TextBox125, Me.TextBox109, Me.txtFevereiro, Me.TextBox130, Me.TextBox112, Me.txtMarco, Me.TextBox131, Me.TextBox113, Me.txtAbril, Me.TextBox128, Me.TextBox118, Me.txtMaio, Me.TextBox122, Me.TextBox119, Me.txtJunho, Me.TextBox116, Me.TextBox110, Me.txtJulho, Me.TextBox95, Me.TextBox92, Me.txtAgosto, Me.TextBox94, Me.TextBox97, Me.TextBox42, Me.TextBox35, Me.TextBox121})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup41.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup41.Name = "detailTableGroup"
        tableGroup42.Name = "group2"
        Me.Table1.RowGroups.Add(tableGroup41)
        Me.Table1.RowGroups.Add(tableGroup42)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(282.932861328125R), Telerik.Reporting.Drawing.Unit.Cm(2.5556249618530273R))
        '
        'TextBox71
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75R)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox71.Format = "{0:N1}"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5556252598762512R))
        Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.Color = System.Drawing.Color.Black
        Me.TextBox71.Style.Font.Bold = False
        Me.TextBox71.Style.Font.Name = "Tahoma"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "= Fields.T1"
        '
        'TextBox70
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox70.Format = "{0:N2}"
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9001023173332214R), Telerik.Reporting.Drawing.Unit.Cm(0.5556252598762512R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Bold = False
        Me.TextBox70.Style.Font.Name = "Tahoma"
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "= Fields.H1"
        '
        'TextBox68
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox68.Format = "{0:N1}"

    End Sub

End Class
End Namespace
