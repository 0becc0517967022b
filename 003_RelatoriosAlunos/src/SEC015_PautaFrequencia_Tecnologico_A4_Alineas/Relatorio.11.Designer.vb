Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart13()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup121 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup129 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup132 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup133 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup134 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup135 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup146 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup147 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup148 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup157 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup158 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup159 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox337
        '
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox337.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox337.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox337.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox337.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.Color = System.Drawing.Color.Navy
        Me.TextBox337.Style.Font.Name = "Arial"
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox337.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox337.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.Value = "AL"
        '
        'TextBox338
        '
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox338.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox338.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox338.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox338.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox338.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox338.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox338.Style.Color = System.Drawing.Color.Navy
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.Value = "= Fields.Disc7"
        '
        'TextBox339
        '
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox339.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox339.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox339.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.Color = System.Drawing.Color.Navy
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.Value = "= Fields.TipoFormacao7"
        '
        'TextBox340
        '
        Me.TextBox340.Angle = 270.0R
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox340.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox340.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox340.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.Color = System.Drawing.Color.Navy
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "= Fields.TxtProva"
        '
        'TextBox341
        '
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox341.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox341.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox341.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.Color = System.Drawing.Color.Navy
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.Value = "Averbamentos"
        '
        'TextBox342
        '
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8587501049041748R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox342.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox342.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox342.Style.Color = System.Drawing.Color.Navy
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'FormattingRule1
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.Visible = False
        '
        'FormattingRule2
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde14Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1754157543182373R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000020265579224R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.522090435028076R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000010132789612R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000040531158447R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8587502241134644R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox560)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox561)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox562)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox563)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox564)
        Me.Table6.Body.SetCellContent(0, 46, Me.TextBox565)
        Me.Table6.Body.SetCellContent(0, 45, Me.TextBox566)
        Me.Table6.Body.SetCellContent(0, 44, Me.TextBox567)
        Me.Table6.Body.SetCellContent(0, 42, Me.TextBox568)
        Me.Table6.Body.SetCellContent(0, 41, Me.TextBox569)
        Me.Table6.Body.SetCellContent(0, 40, Me.TextBox570)
        Me.Table6.Body.SetCellContent(0, 39, Me.TextBox571)
        Me.Table6.Body.SetCellContent(0, 38, Me.TextBox572)
        Me.Table6.Body.SetCellContent(0, 36, Me.TextBox573)
        Me.Table6.Body.SetCellContent(0, 35, Me.TextBox574)
        Me.Table6.Body.SetCellContent(0, 34, Me.TextBox575)
        Me.Table6.Body.SetCellContent(0, 33, Me.TextBox576)
        Me.Table6.Body.SetCellContent(0, 32, Me.TextBox577)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox578)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox579)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox580)
        Me.Table6.Body.SetCellContent(0, 9, Me.TextBox581)
        Me.Table6.Body.SetCellContent(0, 10, Me.TextBox582)
        Me.Table6.Body.SetCellContent(0, 11, Me.TextBox583)
        Me.Table6.Body.SetCellContent(0, 12, Me.TextBox584)
        Me.Table6.Body.SetCellContent(0, 14, Me.TextBox585)
        Me.Table6.Body.SetCellContent(0, 15, Me.TextBox586)
        Me.Table6.Body.SetCellContent(0, 16, Me.TextBox587)
        Me.Table6.Body.SetCellContent(0, 17, Me.TextBox588)
        Me.Table6.Body.SetCellContent(0, 18, Me.TextBox589)
        Me.Table6.Body.SetCellContent(0, 20, Me.TextBox590)
        Me.Table6.Body.SetCellContent(0, 21, Me.TextBox591)
        Me.Table6.Body.SetCellContent(0, 22, Me.TextBox592)
        Me.Table6.Body.SetCellContent(0, 23, Me.TextBox593)
        Me.Table6.Body.SetCellContent(0, 24, Me.TextBox594)
        Me.Table6.Body.SetCellContent(0, 26, Me.TextBox595)
        Me.Table6.Body.SetCellContent(0, 27, Me.TextBox596)
        Me.Table6.Body.SetCellContent(0, 28, Me.TextBox597)
        Me.Table6.Body.SetCellContent(0, 29, Me.TextBox598)
        Me.Table6.Body.SetCellContent(0, 30, Me.TextBox599)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox600)
        Me.Table6.Body.SetCellContent(0, 13, Me.TextBox601)
        Me.Table6.Body.SetCellContent(0, 19, Me.TextBox602)
        Me.Table6.Body.SetCellContent(0, 25, Me.TextBox603)
        Me.Table6.Body.SetCellContent(0, 31, Me.TextBox604)
        Me.Table6.Body.SetCellContent(0, 37, Me.TextBox605)
        Me.Table6.Body.SetCellContent(0, 43, Me.TextBox606)
        TableGroup107.ReportItem = Me.TextBox607
        TableGroup108.ReportItem = Me.TextBox608
        TableGroup111.Name = "Group6"
        TableGroup111.ReportItem = Me.TextBox609
        TableGroup112.Name = "Group4"
        TableGroup112.ReportItem = Me.TextBox610
        TableGroup113.Name = "Group8"
        TableGroup113.ReportItem = Me.TextBox611
        TableGroup114.Name = "Group11"
        TableGroup114.ReportItem = Me.TextBox612
        TableGroup115.Name = "Group14"
        TableGroup115.ReportItem = Me.TextBox613
        TableGroup116.Name = "Group47"
        TableGroup116.ReportItem = Me.TextBox614
        TableGroup110.ChildGroups.Add(TableGroup111)
        TableGroup110.ChildGroups.Add(TableGroup112)
        TableGroup110.ChildGroups.Add(TableGroup113)
        TableGroup110.ChildGroups.Add(TableGroup114)
        TableGroup110.ChildGroups.Add(TableGroup115)
        TableGroup110.ChildGroups.Add(TableGroup116)
        TableGroup110.Name = "Group3"
        TableGroup110.ReportItem = Me.TextBox615
        TableGroup109.ChildGroups.Add(TableGroup110)
        TableGroup109.ReportItem = Me.TextBox616
        TableGroup119.Name = "Group5"
        TableGroup119.ReportItem = Me.TextBox617
        TableGroup120.Name = "Group10"
        TableGroup120.ReportItem = Me.TextBox618
        TableGroup121.Name = "Group15"
        TableGroup121.ReportItem = Me.TextBox619
        TableGroup122.Name = "Group18"
        TableGroup122.ReportItem = Me.TextBox620
        TableGroup123.Name = "Group21"
        TableGroup123.ReportItem = Me.TextBox621
        TableGroup124.Name = "Group48"
        TableGroup124.ReportItem = Me.TextBox622
        TableGroup118.ChildGroups.Add(TableGroup119)
        TableGroup118.ChildGroups.Add(TableGroup120)
        TableGroup118.ChildGroups.Add(TableGroup121)
        TableGroup118.ChildGroups.Add(TableGroup122)
        TableGroup118.ChildGroups.Add(TableGroup123)
        TableGroup118.ChildGroups.Add(TableGroup124)
        TableGroup118.Name = "Group2"
        TableGroup118.ReportItem = Me.TextBox623
        TableGroup117.ChildGroups.Add(TableGroup118)
        TableGroup117.Name = "Group1"
        TableGroup117.ReportItem = Me.TextBox624
        TableGroup127.Name = "Group12"
        TableGroup127.ReportItem = Me.TextBox625
        TableGroup128.Name = "Group17"
        TableGroup128.ReportItem = Me.TextBox626
        TableGroup129.Name = "Group22"
        TableGroup129.ReportItem = Me.TextBox627
        TableGroup130.Name = "Group25"
        TableGroup130.ReportItem = Me.TextBox628
        TableGroup131.Name = "Group28"
        TableGroup131.ReportItem = Me.TextBox629
        TableGroup132.Name = "Group51"
        TableGroup132.ReportItem = Me.TextBox630
        TableGroup126.ChildGroups.Add(TableGroup127)
        TableGroup126.ChildGroups.Add(TableGroup128)
        TableGroup126.ChildGroups.Add(TableGroup129)
        TableGroup126.ChildGroups.Add(TableGroup130)
        TableGroup126.ChildGroups.Add(TableGroup131)
        TableGroup126.ChildGroups.Add(TableGroup132)
        TableGroup126.Name = "Group9"
        TableGroup126.ReportItem = Me.TextBox631
        TableGroup125.ChildGroups.Add(TableGroup126)
        TableGroup125.Name = "Group7"
        TableGroup125.ReportItem = Me.TextBox632
        TableGroup135.Name = "Group19"
        TableGroup135.ReportItem = Me.TextBox633
        TableGroup136.Name = "Group24"
        TableGroup136.ReportItem = Me.TextBox634
        TableGroup137.Name = "Group29"
        TableGroup137.ReportItem = Me.TextBox635
        TableGroup138.Name = "Group32"
        TableGroup138.ReportItem = Me.TextBox636
        TableGroup139.Name = "Group35"
        TableGroup139.ReportItem = Me.TextBox637
        TableGroup140.Name = "Group52"
        TableGroup140.ReportItem = Me.TextBox638
        TableGroup134.ChildGroups.Add(TableGroup135)
        TableGroup134.ChildGroups.Add(TableGroup136)
        TableGroup134.ChildGroups.Add(TableGroup137)
        TableGroup134.ChildGroups.Add(TableGroup138)
        TableGroup134.ChildGroups.Add(TableGroup139)
        TableGroup134.ChildGroups.Add(TableGroup140)
        TableGroup134.Name = "Group16"
        TableGroup134.ReportItem = Me.TextBox639
        TableGroup133.ChildGroups.Add(TableGroup134)
        TableGroup133.Name = "Group13"
        TableGroup133.ReportItem = Me.TextBox640
        TableGroup143.Name = "Group26"
        TableGroup143.ReportItem = Me.TextBox641
        TableGroup144.Name = "Group31"
        TableGroup144.ReportItem = Me.TextBox642
        TableGroup145.Name = "Group36"
        TableGroup145.ReportItem = Me.TextBox643
        TableGroup146.Name = "Group39"
        TableGroup146.ReportItem = Me.TextBox644
        TableGroup147.Name = "Group42"
        TableGroup147.ReportItem = Me.TextBox645
        TableGroup148.Name = "Group54"
        TableGroup148.ReportItem = Me.TextBox646
        TableGroup142.ChildGroups.Add(TableGroup143)
        TableGroup142.ChildGroups.Add(TableGroup144)
        TableGroup142.ChildGroups.Add(TableGroup145)
        TableGroup142.ChildGroups.Add(TableGroup146)
        TableGroup142.ChildGroups.Add(TableGroup147)
        TableGroup142.ChildGroups.Add(TableGroup148)
        TableGroup142.Name = "Group23"
        TableGroup142.ReportItem = Me.TextBox647
        TableGroup141.ChildGroups.Add(TableGroup142)
        TableGroup141.Name = "Group20"
        TableGroup141.ReportItem = Me.TextBox648
        TableGroup151.Name = "Group33"
        TableGroup151.ReportItem = Me.TextBox649
        TableGroup152.Name = "Group38"
        TableGroup152.ReportItem = Me.TextBox650
        TableGroup153.Name = "Group43"
        TableGroup153.ReportItem = Me.TextBox651
        TableGroup154.Name = "Group46"
        TableGroup154.ReportItem = Me.TextBox652
        TableGroup155.Name = "Group49"
        TableGroup155.ReportItem = Me.TextBox653
        TableGroup156.Name = "Group57"
        TableGroup156.ReportItem = Me.TextBox654
        TableGroup150.ChildGroups.Add(TableGroup151)
        TableGroup150.ChildGroups.Add(TableGroup152)
        TableGroup150.ChildGroups.Add(TableGroup153)
        TableGroup150.ChildGroups.Add(TableGroup154)
        TableGroup150.ChildGroups.Add(TableGroup155)
        TableGroup150.ChildGroups.Add(TableGroup156)
        TableGroup150.Name = "Group30"
        TableGroup150.ReportItem = Me.TextBox655
        TableGroup149.ChildGroups.Add(TableGroup150)
        TableGroup149.Name = "Group27"
        TableGroup149.ReportItem = Me.TextBox656
        TableGroup159.Name = "Group40"
        TableGroup159.ReportItem = Me.TextBox657
        TableGroup160.Name = "Group45"
        TableGroup160.ReportItem = Me.TextBox658
        TableGroup161.Name = "Group50"
        TableGroup161.ReportItem = Me.TextBox659
        TableGroup162.Name = "Group53"
        TableGroup162.ReportItem = Me.TextBox660
        TableGroup163.Name = "Group56"
        TableGroup163.ReportItem = Me.TextBox661
        TableGroup164.Name = "Group59"
        TableGroup164.ReportItem = Me.TextBox662
        TableGroup158.ChildGroups.Add(TableGroup159)
        TableGroup158.ChildGroups.Add(TableGroup160)
        TableGroup158.ChildGroups.Add(TableGroup161)
        TableGroup158.ChildGroups.Add(TableGroup162)
        TableGroup158.ChildGroups.Add(TableGroup163)
        TableGroup158.ChildGroups.Add(TableGroup164)
        TableGroup158.Name = "Group37"
        TableGroup158.ReportItem = Me.TextBox663
        TableGroup157.ChildGroups.Add(TableGroup158)
        TableGroup157.Name = "Group34"
        TableGroup157.ReportItem = Me.TextBox664
        TableGroup165.Name = "Group55"
        TableGroup165.ReportItem = Me.TextBox665
        TableGroup166.Name = "Group58"
        TableGroup166.ReportItem = Me.TextBox666
        TableGroup167.Name = "Group61"
        TableGroup167.ReportItem = Me.TextBox667
        Me.Table6.ColumnGroups.Add(TableGroup107)
        Me.Table6.ColumnGroups.Add(TableGroup108)
        Me.Table6.ColumnGroups.Add(TableGroup109)
        Me.Table6.ColumnGroups.Add(TableGroup117)
        Me.Table6.ColumnGroups.Add(TableGroup125)
        Me.Table6.ColumnGroups.Add(TableGroup133)
        Me.Table6.ColumnGroups.Add(TableGroup141)
        Me.Table6.ColumnGroups.Add(TableGroup149)
        Me.Table6.ColumnGroups.Add(TableGroup157)
        Me.Table6.ColumnGroups.Add(TableGroup165)
        Me.Table6.ColumnGroups.Add(TableGroup166)
        Me.Table6.ColumnGroups.Add(TableGroup167)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox560, Me.TextBox561, Me.TextBox562, Me.TextBox563, Me.TextBox564, Me.TextBox565, Me.TextBox566, Me.TextBox567, Me.TextBox568, Me.TextBox569, Me.TextBox570, Me.TextBox571, Me.TextBox572, Me.TextBox573, Me.TextBox574, Me.TextBox575, Me.TextBox576, Me.TextBox577, Me.TextBox578, Me.TextBox579, Me.TextBox580, Me.TextBox581, Me.TextBox582, Me.TextBox583, Me.TextBox584, Me.TextBox585, Me.TextBox586, Me.TextBox587, Me.TextBox588, Me.TextBox589, Me.TextBox590, Me.TextBox591, Me.TextBox592, Me.TextBox593, Me.TextBox594, Me.TextBox595, Me.TextBox596, Me.TextBox597, Me.TextBox598, Me.TextBox599, Me.TextBox600, Me.TextBox601, Me.TextBox602, Me.TextBox603, Me.TextBox604, Me.TextBox605, Me.TextBox606, Me.TextBox607, Me.TextBox608, Me.TextBox616, Me.TextBox615, Me.TextBox609, Me.TextBox610, Me.TextBox611, Me.TextBox612, Me.TextBox613, Me.TextBox614, Me.TextBox624, Me.TextBox623, Me.TextBox617, Me.TextBox618, Me.TextBox619, Me.TextBox620, Me.TextBox621, Me.TextBox622, Me.TextBox632, Me.TextBox631, Me.TextBox625, Me.TextBox626, Me.TextBox627, Me.TextBox628, Me.TextBox629, Me.TextBox630, Me.TextBox640, Me.TextBox639, Me.TextBox633, Me.TextBox634, Me.TextBox635, Me.TextBox636, Me.TextBox637, Me.TextBox638, Me.TextBox648, Me.TextBox647, Me.TextBox641, Me.TextBox642, Me.TextBox643, Me.TextBox644, Me.TextBox645, Me.TextBox646, Me.TextBox656, Me.TextBox655, Me.TextBox649, Me.TextBox650, Me.TextBox651, Me.TextBox652, Me.TextBox653, Me.TextBox654, Me.TextBox664, Me.TextBox663, Me.TextBox657, Me.TextBox658, Me.TextBox659, Me.TextBox660, Me.TextBox661, Me.TextBox662, Me.TextBox665, Me.TextBox666, Me.TextBox667})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.17541565001010895R))
        Me.Table6.Name = "Table6"
        TableGroup106.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup106.Name = "DetailGroup"
        Me.Table6.RowGroups.Add(TableGroup106)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68083381652832R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
    End Sub
End Class
End Namespace
