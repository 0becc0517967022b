Namespace Relatorios.Alunos
Partial Class EB030a
    Inherits Telerik.Reporting.Report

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
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.954374313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Color = System.Drawing.Color.Gray
        Me.TextBox95.Style.Font.Bold = False
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "Alunos por Disciplina"
        '
        'TextBox96
        '
        Me.TextBox96.Format = "{0:N1}"
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7170000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Color = System.Drawing.Color.Black
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= MostraIdade"
        '
        'TextBox108
        '
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.Color = System.Drawing.Color.Black
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "=  Count(IIf(Fields.Matriculado1 = ""X"",1, Null))"
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.Color = System.Drawing.Color.Black
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.StyleName = ""
        Me.TextBox109.Value = "=  Count(IIf(Fields.Matriculado2 = ""X"",1, Null))"
        '
        'TextBox110
        '
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.Color = System.Drawing.Color.Black
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = "=  Count(IIf(Fields.Matriculado3 = ""X"", 1, Null))"
        '
        'TextBox111
        '
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox111.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox111.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.Color = System.Drawing.Color.Black
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.StyleName = ""
        Me.TextBox111.Value = "=  Count(IIf(Fields.Matriculado4 = ""X"", 1, Null))"
        '
        'TextBox112
        '
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.Color = System.Drawing.Color.Black
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.StyleName = ""
        Me.TextBox112.Value = "=  Count(IIf(Fields.Matriculado5 = ""X"", 1, Null))"
        '
        'TextBox113
        '
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.Color = System.Drawing.Color.Black
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.StyleName = ""
        Me.TextBox113.Value = "=  Count(IIf(Fields.Matriculado6 = ""X"", 1, Null))"
        '
        'TextBox114
        '
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.Color = System.Drawing.Color.Black
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.StyleName = ""
        Me.TextBox114.Value = "=  Count(IIf(Fields.Matriculado7 = ""X"", 1, Null))"
        '
        'TextBox115
        '
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.Color = System.Drawing.Color.Black
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.StyleName = ""
        Me.TextBox115.Value = "=  Count(IIf(Fields.Matriculado8 = ""X"", 1, Null))"
        '
        'TextBox116
        '
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.Color = System.Drawing.Color.Black
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.Value = "=  Count(IIf(Fields.Matriculado9 = ""X"", 1, Null))"
        '
        'TextBox118
        '
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.Color = System.Drawing.Color.Black
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.StyleName = ""
        Me.TextBox118.Value = "=  Count(IIf(Fields.Matriculado10 = ""X"", 1, Null))"
        '
        'TextBox120
        '
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.Color = System.Drawing.Color.Black
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.StyleName = ""
        Me.TextBox120.Value = "=  Count(IIf(Fields.Matriculado11 = ""X"", 1, Null))"
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.Color = System.Drawing.Color.Black
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.StyleName = ""
        Me.TextBox124.Value = "=  Count(IIf(Fields.Matriculado12 = ""X"", 1, Null))"
        '
        'TextBox122
        '
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.Color = System.Drawing.Color.Black
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.StyleName = ""
        Me.TextBox122.Value = "=  Count(IIf(Fields.Matriculado13 = ""X"", 1, Null))"
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.StyleName = ""
        Me.TextBox130.Value = "=  Count(IIf(Fields.Matriculado14 = ""X"", 1, Null))"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "=  Count(IIf(Fields.Matriculado15 = ""X"",1, Null))"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = "=  Count(IIf(Fields.Matriculado16 = ""X"",1, Null))"
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.Color = System.Drawing.Color.Black
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.StyleName = ""
        Me.TextBox156.Value = "=  Count(IIf(Fields.Matriculado17 = ""X"", 1, Null))"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3710007667541504R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        '
        'GroupFooterSection1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "Fals"& _
                "e"))
        formattingRule1.Style.Visible = False
        Me.GroupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table3, Me.TextBox197, Me.txtDiretor2})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'Table2
        '
        Me.Table2.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource")})
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999979019165039R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(65.0999984741211R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.173141002655029R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.705549240112305R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox50)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox52)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox55)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox58)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox59)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox60)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox84)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox7)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox169)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox171)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox172)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox64)
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox1)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox3)
        tableGroup1.ReportItem = Me.TextBox86
        tableGroup2.ReportItem = Me.TextBox106
        tableGroup3.ReportItem = Me.TextBox135
        tableGroup4.Name = "Group1"
        tableGroup4.ReportItem = Me.txtDisc18
        tableGroup5.Name = "Group2"
        tableGroup5.ReportItem = Me.txtDisc19
        tableGroup6.Name = "Group3"
        tableGroup6.ReportItem = Me.txtDisc20
        tableGroup7.Name = "Group4"
        tableGroup7.ReportItem = Me.txtDisc21
        tableGroup8.Name = "Group5"
        tableGroup8.ReportItem = Me.txtDisc22
        tableGroup9.Name = "Group6"
        tableGroup9.ReportItem = Me.txtDisc23
        tableGroup10.Name = "Group7"
        tableGroup10.ReportItem = Me.txtDisc24
        tableGroup11.Name = "Group8"
        tableGroup11.ReportItem = Me.txtDisc25
        tableGroup12.Name = "Group9"
        tableGroup12.ReportItem = Me.txtDisc26
        tableGroup13.Name = "Group10"
        tableGroup13.ReportItem = Me.txtDisc27
        TableGroup14.Name = "Group11"
        TableGroup14.ReportItem = Me.txtDisc28
        TableGroup15.Name = "Group12"
        TableGroup15.ReportItem = Me.txtDisc29
        TableGroup16.Name = "Group13"
        TableGroup16.ReportItem = Me.txtDisc30
        TableGroup17.Name = "Group18"
        TableGroup17.ReportItem = Me.TextBox125
        TableGroup18.Name = "Group14"
        TableGroup18.ReportItem = Me.TextBox168
        TableGroup19.Name = "Group15"
        TableGroup19.ReportItem = Me.TextBox170
        TableGroup20.Name = "Group17"
        TableGroup20.ReportItem = Me.TextBox34
        TableGroup21.Name = "Group16"
        TableGroup21.ReportItem = Me.TextBox133
        TableGroup22.Name = "Group19"
        TableGroup22.ReportItem = Me.TextBox126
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
        Me.Table2.ColumnGroups.Add(TableGroup14)
        Me.Table2.ColumnGroups.Add(TableGroup15)
        Me.Table2.ColumnGroups.Add(TableGroup16)
        Me.Table2.ColumnGroups.Add(TableGroup17)
        Me.Table2.ColumnGroups.Add(TableGroup18)
        Me.Table2.ColumnGroups.Add(TableGroup19)
        Me.Table2.ColumnGroups.Add(TableGroup20)
        Me.Table2.ColumnGroups.Add(TableGroup21)
        Me.Table2.ColumnGroups.Add(TableGroup22)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox84, Me.TextBox7, Me.TextBox169, Me.TextBox171, Me.TextBox172, Me.TextBox64, Me.TextBox1, Me.TextBox3, Me.TextBox86, Me.TextBox106, Me.TextBox135, Me.txtDisc18, Me.txtDisc19, Me.txtDisc20, Me.txtDisc21, Me.txtDisc22, Me.txtDisc23, Me.txtDisc24, Me.txtDisc25, Me.txtDisc26, Me.txtDisc27, Me.txtDisc28, Me.txtDisc29, Me.txtDisc30, Me.TextBox125, Me.TextBox168, Me.TextBox170, Me.TextBox34, Me.TextBox133, Me.TextBox126})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        TableGroup23.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup23.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup23)
        Me.Table2.RowHeadersPrintOnEveryPage = True
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.97862243652344R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.Table2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    End Sub
End Class
End Namespace
