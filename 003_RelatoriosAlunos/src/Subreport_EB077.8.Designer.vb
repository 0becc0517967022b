Namespace Relatorios.Alunos
Partial Class Subreport_EB077
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart11()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()

        Me.TextBox162.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox162.Style.Color = System.Drawing.Color.Black
        Me.TextBox162.Style.Font.Bold = False
        Me.TextBox162.Style.Font.Name = "Arial"
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox162.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox162.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "= Fields.FP1"
        Me.TextBox10.KeepTogether = False
        Me.TextBox10.Multiline = False
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        '*** Fim da conversão de relatório :3
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Name = "Arial"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.FP2"
        Me.TextBox14.KeepTogether = False
        Me.TextBox14.Multiline = False
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        '*** Fim da conversão de relatório :3
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Name = "Arial"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.FP3"
        Me.TextBox16.KeepTogether = False
        Me.TextBox16.Multiline = False
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        '*** Fim da conversão de relatório :3
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.FP4"
        Me.TextBox18.KeepTogether = False
        Me.TextBox18.Multiline = False
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        '*** Fim da conversão de relatório :3
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Name = "Arial"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.FP5"
        Me.TextBox31.KeepTogether = False
        Me.TextBox31.Multiline = False
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        '*** Fim da conversão de relatório :3
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Name = "Arial"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "= Fields.FP6"
        Me.TextBox9.KeepTogether = False
        Me.TextBox9.Multiline = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        '*** Fim da conversão de relatório :3
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.FP7"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule2.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2999997138977051R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.DataSource"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0999956130981445R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4600001573562622R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4600001573562622R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox60)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox62)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox63)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox64)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox65)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox66)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox67)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox68)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox69)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox70)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox71)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox72)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox73)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox74)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox75)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox76)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox77)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox78)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox79)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox80)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox81)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox133)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox138)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox139)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox140)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox144)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox147)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox149)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox170)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox173)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox176)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox232)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox239)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox167)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox233)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox40)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox42)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox89)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox92)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox98)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox100)
        group51.ReportItem = Me.TextBox178
        group52.ReportItem = Me.TextBox179
        group53.Name = "Group3"
        group53.ReportItem = Me.TextBox180
        group67.Name = "Group2"
        group67.ReportItem = Me.TextBox181
        group68.Name = "Group5"
        group68.ReportItem = Me.TextBox182
        group69.Name = "Group7"
        group69.ReportItem = Me.TextBox183
        group70.Name = "group7"
        group70.ReportItem = Me.TextBox164
        group76.Name = "Group49"
        group76.ReportItem = Me.TextBox244
        group77.ChildGroups.Add(group53)
        group77.ChildGroups.Add(group67)
        group77.ChildGroups.Add(group68)
        group77.ChildGroups.Add(group69)
        group77.ChildGroups.Add(group70)
        group77.ChildGroups.Add(group76)
        group77.ReportItem = Me.txtDisc8
        group71.Name = "Group4"
        group71.ReportItem = Me.TextBox186
        group72.Name = "Group8"
        group72.ReportItem = Me.TextBox187
        group73.Name = "Group10"
        group73.ReportItem = Me.TextBox188
        group74.Name = "Group12"
        group74.ReportItem = Me.TextBox189
        group75.Name = "group8"
        group75.ReportItem = Me.TextBox29
        group78.Name = "Group53"
        group78.ReportItem = Me.TextBox97
        group82.ChildGroups.Add(group71)
        group82.ChildGroups.Add(group72)
        group82.ChildGroups.Add(group73)
        group82.ChildGroups.Add(group74)
        group82.ChildGroups.Add(group75)
        group82.ChildGroups.Add(group78)
        group82.Name = "Group1"
        group82.ReportItem = Me.txtDisc9
        group79.Name = "Group9"
        group79.ReportItem = Me.TextBox192
        group80.Name = "Group13"
        group80.ReportItem = Me.TextBox193
        group81.Name = "Group15"
        group81.ReportItem = Me.TextBox194
        group83.Name = "Group17"
        group83.ReportItem = Me.TextBox195
        group84.Name = "group9"
        group84.ReportItem = Me.TextBox52
        group85.Name = "Group55"
        group85.ReportItem = Me.TextBox172
        group86.ChildGroups.Add(group79)
        group86.ChildGroups.Add(group80)
        group86.ChildGroups.Add(group81)
        group86.ChildGroups.Add(group83)
        group86.ChildGroups.Add(group84)
        group86.ChildGroups.Add(group85)
        group86.Name = "Group6"
        group86.ReportItem = Me.txtDisc10
        group87.Name = "Group19"
        group87.ReportItem = Me.TextBox198
        group88.Name = "Group21"
        group88.ReportItem = Me.TextBox199
        group89.Name = "Group23"
        group89.ReportItem = Me.TextBox200
        group90.Name = "Group25"
        group90.ReportItem = Me.TextBox201
        group91.Name = "group10"
        group91.ReportItem = Me.TextBox88
        group92.Name = "Group57"
        group92.ReportItem = Me.TextBox175
        group93.ChildGroups.Add(group87)
        group93.ChildGroups.Add(group88)
        group93.ChildGroups.Add(group89)
        group93.ChildGroups.Add(group90)
        group93.ChildGroups.Add(group91)
        group93.ChildGroups.Add(group92)
        group93.Name = "Group18"
        group93.ReportItem = Me.txtDisc11
        group94.Name = "Group27"
        group94.ReportItem = Me.TextBox203
        group95.Name = "Group14"
        group95.ReportItem = Me.TextBox204
        group96.Name = "Group20"
        group96.ReportItem = Me.TextBox206
        group97.Name = "Group24"
        group97.ReportItem = Me.TextBox207
        group98.Name = "group11"
        group98.ReportItem = Me.TextBox90
        group99.Name = "Group59"
        group99.ReportItem = Me.TextBox184
        group100.ChildGroups.Add(group94)
        group100.ChildGroups.Add(group95)
        group100.ChildGroups.Add(group96)
        group100.ChildGroups.Add(group97)
        group100.ChildGroups.Add(group98)
        group100.ChildGroups.Add(group99)
        group100.Name = "Group26"
        group100.ReportItem = Me.txtDisc12
        group101.Name = "Group29"
        group101.ReportItem = Me.TextBox209
        group102.Name = "Group16"
        group102.ReportItem = Me.TextBox210
        Dim group_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_1.Name = "Group30"
        group_1.ReportItem = Me.TextBox211
        Dim group_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_2.Name = "Group32"
        group_2.ReportItem = Me.TextBox212
        Dim group_3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_3.Name = "group12"
        group_3.ReportItem = Me.TextBox95
        Dim group_4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_4.Name = "Group46"
        group_4.ReportItem = Me.TextBox238
        Dim group_5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_5.ChildGroups.Add(group101)
        group_5.ChildGroups.Add(group102)
        group_5.ChildGroups.Add(group_1)
        group_5.ChildGroups.Add(group_2)
        group_5.ChildGroups.Add(group_3)
        group_5.ChildGroups.Add(group_4)
        group_5.Name = "Group28"
        group_5.ReportItem = Me.txtDisc13
        Dim group_6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_6.Name = "Group22"
        group_6.ReportItem = Me.TextBox215
        Dim group_7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_7.Name = "Group33"
        group_7.ReportItem = Me.TextBox216
        Dim group_8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_8.Name = "Group35"
        group_8.ReportItem = Me.TextBox217
        Dim group_9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_9.Name = "Group37"
        group_9.ReportItem = Me.TextBox218
        Dim group_10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_10.Name = "group13"
        group_10.ReportItem = Me.TextBox99
        Dim group_11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_11.Name = "Group50"
        group_11.ReportItem = Me.TextBox166
        Dim group_12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_12.ChildGroups.Add(group_6)
        group_12.ChildGroups.Add(group_7)
        group_12.ChildGroups.Add(group_8)
        group_12.ChildGroups.Add(group_9)
        group_12.ChildGroups.Add(group_10)
        group_12.ChildGroups.Add(group_11)
        group_12.Name = "Group11"
        group_12.ReportItem = Me.txtDisc14
        Dim group_13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group_13.Name = "Group63"
        group_13.ReportItem = Me.TextBox248
        Me.Table2.ColumnGroups.Add(group51)
        Me.Table2.ColumnGroups.Add(group52)
        Me.Table2.ColumnGroups.Add(group77)
        Me.Table2.ColumnGroups.Add(group82)
        Me.Table2.ColumnGroups.Add(group86)
        Me.Table2.ColumnGroups.Add(group93)
        Me.Table2.ColumnGroups.Add(group100)
        Me.Table2.ColumnGroups.Add(group_5)
        Me.Table2.ColumnGroups.Add(group_12)
        Me.Table2.ColumnGroups.Add(group_13)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox133, Me.TextBox138, Me.TextBox139, Me.TextBox140, Me.TextBox144, Me.TextBox147, Me.TextBox149, Me.TextBox150, Me.TextBox153, Me.TextBox170, Me.TextBox173, Me.TextBox176, Me.TextBox232, Me.TextBox239, Me.TextBox167, Me.TextBox233, Me.TextBox40, Me.TextBox42, Me.TextBox53, Me.TextBox89, Me.TextBox92, Me.TextBox98, Me.TextBox100, Me.TextBox178, Me.TextBox179, Me.txtDisc8, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox164, Me.TextBox244, Me.txtDisc9, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox29, Me.TextBox97, Me.txtDisc10, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox52, Me.TextBox172, Me.txtDisc11, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox88, Me.TextBox175, Me.txtDisc12, Me.TextBox203, Me.TextBox204, Me.TextBox206, Me.TextBox207, Me.TextBox90, Me.TextBox184, Me.txtDisc13, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox95, Me.TextBox238, Me.txtDisc14, Me.TextBox215, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox99, Me.TextBox166, Me.TextBox248})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '*** Fim da conversão de relatório :3
        Me.Table2.Name = "Table2"
        detailGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailGroup1.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(detailGroup1)
        Me.Table2.RowHeadersPrintOnEveryPage = True
        '*** Elemento(s) modificado(s) por conversão de relatório :3
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.70000457763672R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        '
        'Table2.Style
        '
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Name = "TextBox60"
        '*** Elemento(s) modificado(s) por conversão de relatório :3
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        '
        'TextBox60.Style
        '
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Bold = False
        Me.TextBox60.Style.Font.Name = "Arial"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= Fields.Num_Ordem"
        Me.TextBox61.Multiline = False
        Me.TextBox61.Name = "TextBox61"
        '*** Elemento(s) modificado(s) por conversão de relatório :3
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        '
        'TextBox61.Style
        '
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Bold = False
        Me.TextBox61.Style.Font.Name = "Arial"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "= Fields.Nome"
        Me.TextBox62.Name = "TextBox62"
        '*** Elemento(s) modificado(s) por conversão de relatório :3
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        '
        'TextBox62.Style
        '
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Bold = False
        Me.TextBox62.Style.Font.Name = "Arial"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "= Fields.FJ8"
        Me.TextBox63.Name = "TextBox63"
        '*** Elemento(s) modificado(s) por conversão de relatório :3
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        '
        'TextBox63.Style
        '
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
    End Sub

End Class
End Namespace
