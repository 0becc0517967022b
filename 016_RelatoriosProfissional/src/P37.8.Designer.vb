Partial Public Class P37
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart9()
        Dim FormattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox304
        '
        Me.TextBox304.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox304.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.Value = "=TemDadosTotal(SUM(Fields.QuartoPeriodo7), ""-"")"
        '
        'TextBox305
        '
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox305.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox305.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox305.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox305.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox305.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox305.Style.Color = System.Drawing.Color.Black
        Me.TextBox305.Style.Font.Bold = True
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox305.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox305.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox305.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.Value = "=TemDadosTotal(SUM(Fields.QuartoPeriodo8), ""-"")"
        '
        'TextBox306
        '
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox306.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox306.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox306.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox306.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox306.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox306.Style.Color = System.Drawing.Color.Black
        Me.TextBox306.Style.Font.Bold = True
        Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox306.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox306.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox306.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox306.Value = "=TemDadosTotal(SUM(Fields.QuartoPeriodo9), ""-"")"
        '
        'TextBox308
        '
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox308.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox308.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox308.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox308.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox308.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox308.Style.Color = System.Drawing.Color.Black
        Me.TextBox308.Style.Font.Bold = True
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox308.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox308.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "=TemDadosTotal(SUM(Fields.QuartoPeriodo10), ""-"")"
        '
        'FormattingRule47
        '
        FormattingRule47.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule47.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TextBox328.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule47})
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.61165934801101685R))
        Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.Color = System.Drawing.Color.Black
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox328.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox328.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.Value = "=TemDados(Fields.T_Faltas_4P)"
        '
        'TextBox318
        '
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox318.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox318.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox318.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox318.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox318.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox318.Style.Color = System.Drawing.Color.Black
        Me.TextBox318.Style.Font.Bold = True
        Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox318.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox318.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox318.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox318.Value = "=TemDadosTotal(SUM(Fields.T_Faltas_4P), ""-"")"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6837497949600219R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod, Me.TextBox584, Me.TextBox195, Me.TextBox196})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.083749733865261078R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.94999998807907105R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001001230848487467R), Telerik.Reporting.Drawing.Unit.Cm(1.1420830488204956R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.050001144409181R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001001230848487467R), Telerik.Reporting.Drawing.Unit.Cm(0.63937473297119141R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.050001144409181R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001001230848487467R), Telerik.Reporting.Drawing.Unit.Cm(0.18958306312561035R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.050001144409181R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'TextBox584
        '
        Me.TextBox584.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.355121612548828R), Telerik.Reporting.Drawing.Unit.Cm(0.18958306312561035R))
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8446773290634155R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox584.Style.Font.Name = "Tahoma"
        Me.TextBox584.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox584.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox584.Value = "Impresso em:"
        '
        'TextBox195
        '
        Me.TextBox195.Format = "{0:d}"
        Me.TextBox195.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.199996948242188R), Telerik.Reporting.Drawing.Unit.Cm(0.18958306312561035R))
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7881337404251099R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox195.Style.Font.Name = "Tahoma"
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "= Now()"
        '
        'TextBox196
        '
        Me.TextBox196.Format = "{0:t}"
        Me.TextBox196.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.199996948242188R), Telerik.Reporting.Drawing.Unit.Cm(0.63937473297119141R))
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7881337404251099R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox196.Style.Font.Name = "Tahoma"
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Profissional.P37.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Table2
        '
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.4699864387512207R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox4)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox16)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox28)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox34)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox52)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox70)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox79)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox88)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox97)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox106)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox124)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox136)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox137)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox140)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox142)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox143)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox144)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox145)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox146)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox147)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox148)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox149)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox151)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox152)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox154)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox155)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox156)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox157)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox158)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox159)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox160)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox161)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox162)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox163)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox164)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox165)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox166)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox167)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox168)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox169)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox170)
        Me.Table2.Body.SetCellContent(0, 47, Me.TextBox171)
        Me.Table2.Body.SetCellContent(0, 48, Me.TextBox172)
        Me.Table2.Body.SetCellContent(0, 49, Me.TextBox173)
        Me.Table2.Body.SetCellContent(0, 50, Me.TextBox174)
        Me.Table2.Body.SetCellContent(0, 51, Me.TextBox175)
        Me.Table2.Body.SetCellContent(0, 52, Me.TextBox176)
        Me.Table2.Body.SetCellContent(0, 53, Me.TextBox177)
        Me.Table2.Body.SetCellContent(0, 54, Me.TextBox178)
        Me.Table2.Body.SetCellContent(0, 55, Me.TextBox179)
        Me.Table2.Body.SetCellContent(0, 56, Me.TextBox180)
        Me.Table2.Body.SetCellContent(0, 57, Me.TextBox181)
        Me.Table2.Body.SetCellContent(0, 58, Me.TextBox182)
        Me.Table2.Body.SetCellContent(0, 59, Me.TextBox183)
        Me.Table2.Body.SetCellContent(0, 60, Me.TextBox184)
        Me.Table2.Body.SetCellContent(0, 61, Me.TextBox185)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox186)

    End Sub

End Class
