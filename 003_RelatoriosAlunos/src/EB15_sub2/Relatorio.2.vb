Namespace Relatorios.Alunos.EB15_sub2
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim tableGroup As New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As New Telerik.Reporting.TableGroup()
        Dim group61 As New Telerik.Reporting.TableGroup()
        Dim group30 As New Telerik.Reporting.TableGroup()
        Dim group31 As New Telerik.Reporting.TableGroup()
        Dim group32 As New Telerik.Reporting.TableGroup()
        Dim group33 As New Telerik.Reporting.TableGroup()
        Dim group34 As New Telerik.Reporting.TableGroup()
        Dim group35 As New Telerik.Reporting.TableGroup()
        Dim group36 As New Telerik.Reporting.TableGroup()
        Dim group8 As New Telerik.Reporting.TableGroup()
        Dim group68 As New Telerik.Reporting.TableGroup()
        Dim group37 As New Telerik.Reporting.TableGroup()
        Dim group38 As New Telerik.Reporting.TableGroup()
        Dim group39 As New Telerik.Reporting.TableGroup()
        Dim group40 As New Telerik.Reporting.TableGroup()
        Dim group41 As New Telerik.Reporting.TableGroup()
        Dim group42 As New Telerik.Reporting.TableGroup()
        Dim group43 As New Telerik.Reporting.TableGroup()
        Dim group13 As New Telerik.Reporting.TableGroup()
        Dim group75 As New Telerik.Reporting.TableGroup()
        Dim group44 As New Telerik.Reporting.TableGroup()
        Dim group45 As New Telerik.Reporting.TableGroup()
        Dim group46 As New Telerik.Reporting.TableGroup()
        Dim group47 As New Telerik.Reporting.TableGroup()
        Dim group48 As New Telerik.Reporting.TableGroup()
        Dim group49 As New Telerik.Reporting.TableGroup()
        Dim group50 As New Telerik.Reporting.TableGroup()
        Dim group22 As New Telerik.Reporting.TableGroup()
        Dim group82 As New Telerik.Reporting.TableGroup()
        Dim group51 As New Telerik.Reporting.TableGroup()
        Dim group52 As New Telerik.Reporting.TableGroup()
        Dim group53 As New Telerik.Reporting.TableGroup()
        Dim group54 As New Telerik.Reporting.TableGroup()
        Dim group55 As New Telerik.Reporting.TableGroup()
        Dim group56 As New Telerik.Reporting.TableGroup()
        Dim group57 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox121
        '
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "3ºP"
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox123.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox123.Style.Color = System.Drawing.Color.Navy
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox123.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "CE1"
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.Color = System.Drawing.Color.Navy
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox125.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "CE2"
        '
        'TextBox127
        '
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox127.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox127.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox127.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.Color = System.Drawing.Color.Navy
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox127.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "CF"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "FT"
        '
        'txtAno7
        '
        Me.txtAno7.Name = "txtAno7"
        Me.txtAno7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAno7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtAno7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno7.Style.Color = System.Drawing.Color.Navy
        Me.txtAno7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno7.StyleName = ""
        Me.txtAno7.Value = ""
        '
        'txtAnoEscolar7
        '
        Me.txtAnoEscolar7.Name = "txtAnoEscolar7"
        Me.txtAnoEscolar7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.25R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoEscolar7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar7.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoEscolar7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar7.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAnoEscolar7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar7.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar7.StyleName = ""
        Me.txtAnoEscolar7.Value = ""
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox131.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.Color = System.Drawing.Color.Navy
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox131.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "1ºP"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "2ºP"
        '
        'TextBox133
        '
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox133.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox133.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox133.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "3ºP"
        '
        'TextBox134
        '
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox134.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "CE1"
        '
        'TextBox135
        '
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox135.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.Color = System.Drawing.Color.Navy
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox135.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "CE2"
        '
        'TextBox136
        '
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.Color = System.Drawing.Color.Navy
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox136.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "CF"
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox137.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.Color = System.Drawing.Color.Navy
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox137.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "FT"
        '
        'txtAno8
        '
        Me.txtAno8.Name = "txtAno8"
        Me.txtAno8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2500004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAno8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAno8.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAno8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAno8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAno8.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtAno8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAno8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno8.Style.Color = System.Drawing.Color.Navy
        Me.txtAno8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno8.StyleName = ""
        Me.txtAno8.Value = ""
        '
        'txtAnoEscolar8
        '
        Me.txtAnoEscolar8.Name = "txtAnoEscolar8"
        Me.txtAnoEscolar8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2500004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoEscolar8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoEscolar8.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoEscolar8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoEscolar8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAnoEscolar8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoEscolar8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoEscolar8.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoEscolar8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoEscolar8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoEscolar8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoEscolar8.StyleName = ""
        Me.txtAnoEscolar8.Value = ""
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.26780831813812256R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.799999952316284R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.TextBox68, Me.txtClass1, Me.txtClass2, Me.txtClass3, Me.txtClass4, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.6599993705749512R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75000017881393433R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R)))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox84)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox92)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox94)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox96)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox104)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox106)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox108)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox110)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox112)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox116)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox120)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox122)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox39)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox158
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox1
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox4
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox6
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox2
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox93
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox91
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox89
        group61.ChildGroups.Add(group30)
        group61.ChildGroups.Add(group31)
        group61.ChildGroups.Add(group32)
        group61.ChildGroups.Add(group33)
        group61.ChildGroups.Add(group34)
        group61.ChildGroups.Add(group35)
        group61.ChildGroups.Add(group36)
        group61.Name = "group61"
        group61.ReportItem = Me.txtAno1
        tableGroup1.ChildGroups.Add(group61)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.txtAnoEscolar1
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox87
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox85
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox83
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox81
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox79
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox71
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox69
        group68.ChildGroups.Add(group37)
        group68.ChildGroups.Add(group38)
        group68.ChildGroups.Add(group39)
        group68.ChildGroups.Add(group40)
        group68.ChildGroups.Add(group41)
        group68.ChildGroups.Add(group42)
        group68.ChildGroups.Add(group43)
        group68.Name = "group68"
        group68.ReportItem = Me.txtAno2
        group8.ChildGroups.Add(group68)
        group8.Name = "group8"
        group8.ReportItem = Me.txtAnoEscolar2
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox9
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox95
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox99
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox100
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox101
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox102
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox117
        group75.ChildGroups.Add(group44)
        group75.ChildGroups.Add(group45)
        group75.ChildGroups.Add(group46)
        group75.ChildGroups.Add(group47)
        group75.ChildGroups.Add(group48)
        group75.ChildGroups.Add(group49)
        group75.ChildGroups.Add(group50)
        group75.Name = "group75"
        group75.ReportItem = Me.txtAno3
        group13.ChildGroups.Add(group75)
        group13.Name = "group13"
        group13.ReportItem = Me.txtAnoEscolar3
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox115
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox113
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox111
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox109
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox107
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox105
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox103
        group82.ChildGroups.Add(group51)
        group82.ChildGroups.Add(group52)
        group82.ChildGroups.Add(group53)
        group82.ChildGroups.Add(group54)
        group82.ChildGroups.Add(group55)
        group82.ChildGroups.Add(group56)
        group82.ChildGroups.Add(group57)
        group82.Name = "group82"
        group82.ReportItem = Me.txtAno4
        group22.ChildGroups.Add(group82)
        group22.Name = "group22"
        group22.ReportItem = Me.txtAnoEscolar4
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group13)
        Me.Table1.ColumnGroups.Add(group22)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox7, Me.TextBox8, Me.TextBox37, Me.TextBox70, Me.TextBox72, Me.TextBox80, Me.TextBox82, Me.TextBox84, Me.TextBox86, Me.TextBox88, Me.TextBox90, Me.TextBox92, Me.TextBox94, Me.TextBox96, Me.TextBox98, Me.TextBox104, Me.TextBox106, Me.TextBox108, Me.TextBox110, Me.TextBox112, Me.TextBox114, Me.TextBox116, Me.TextBox118, Me.TextBox120, Me.TextBox122, Me.TextBox124, Me.TextBox126, Me.TextBox39, Me.TextBox158, Me.txtAnoEscolar1, Me.txtAno1, Me.TextBox1, Me.TextBox4, Me.TextBox6, Me.TextBox2, Me.TextBox93, Me.TextBox91, Me.TextBox89, Me.txtAnoEscolar2, Me.txtAno2, Me.TextBox87, Me.TextBox85, Me.TextBox83, Me.TextBox81, Me.TextBox79, Me.TextBox71, Me.TextBox69, Me.txtAnoEscolar3, Me.txtAno3, Me.TextBox9, Me.TextBox95, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox117, Me.txtAnoEscolar4, Me.txtAno4, Me.TextBox115, Me.TextBox113, Me.TextBox111, Me.TextBox109, Me.TextBox107, Me.TextBox105, Me.TextBox103})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000015050172806R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.659997940063477R), Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox5
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.PrimeiroPeriodo1"

    End Sub
End Class
End Namespace
