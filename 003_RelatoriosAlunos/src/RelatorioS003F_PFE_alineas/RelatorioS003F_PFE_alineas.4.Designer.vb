Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
    Partial Class Relatorio
        Inherits Telerik.Reporting.Report

        'NOTE: The following procedure is required by the telerik Reporting Designer
        'It can be modified using the telerik Reporting Designer.  
        'Do not modify it using the code editor.
        Private Sub InitializeComponentPart12()
            Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            '
            'TextBox7
            '
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4958426952362061R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
            Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox7.Value = "_____/_____/_____"
            '
            'TextBox6
            '
            Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.803958892822266R), Telerik.Reporting.Drawing.Unit.Cm(1.2717444896697998R))
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
            Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox6.Value = "Afixado em:"
            '
            'ReportFooterSection1
            '
            Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6000002622604371R)
            Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox129, Me.Painel_Estatistica})
            Me.ReportFooterSection1.KeepTogether = False
            Me.ReportFooterSection1.Name = "ReportFooterSection1"
            Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.ReportFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            '
            'TextBox129
            '
            Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
            Me.TextBox129.Name = "TextBox129"
            Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.233121871948242R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
            Me.TextBox129.Style.Color = System.Drawing.Color.Gray
            Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox129.Value = "Alunos - {Fields.NumeroAlunos}   AM - Anulou Matrícula; TR - Transferido; EF - Ex" & _
    "cluído por Faltas; CF - Classificação Final; CIF - Classificação Interna Final"
            '
            'Painel_Estatistica
            '
            Me.Painel_Estatistica.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
            Me.Painel_Estatistica.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000002861022949R))
            Me.Painel_Estatistica.Name = "Painel_Estatistica"
            Me.Painel_Estatistica.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            '
            'Table2
            '
            Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaEstatistica"))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(46.779998779296875R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(27.0R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(27.0R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(27.0R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(27.0R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(27.0R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(27.0R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(27.0R)))
            Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R)))
            Me.Table2.Body.SetCellContent(0, 0, Me.TextBox18)
            Me.Table2.Body.SetCellContent(0, 1, Me.TextBox21)
            Me.Table2.Body.SetCellContent(0, 2, Me.TextBox26)
            Me.Table2.Body.SetCellContent(0, 3, Me.TextBox17)
            Me.Table2.Body.SetCellContent(0, 4, Me.TextBox19)
            Me.Table2.Body.SetCellContent(0, 5, Me.TextBox25)
            Me.Table2.Body.SetCellContent(0, 6, Me.TextBox27)
            Me.Table2.Body.SetCellContent(0, 7, Me.TextBox28)
            tableGroup2.Name = "tableGroup3"
            tableGroup3.Name = "tableGroup4"
            tableGroup4.Name = "tableGroup5"
            group37.Name = "group33"
            group39.Name = "group35"
            group41.Name = "group39"
            group42.Name = "group41"
            group43.Name = "group44"
            Me.Table2.ColumnGroups.Add(tableGroup2)
            Me.Table2.ColumnGroups.Add(tableGroup3)
            Me.Table2.ColumnGroups.Add(tableGroup4)
            Me.Table2.ColumnGroups.Add(group37)
            Me.Table2.ColumnGroups.Add(group39)
            Me.Table2.ColumnGroups.Add(group41)
            Me.Table2.ColumnGroups.Add(group42)
            Me.Table2.ColumnGroups.Add(group43)
            Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.TextBox21, Me.TextBox26, Me.TextBox17, Me.TextBox19, Me.TextBox25, Me.TextBox27, Me.TextBox28})
            Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.080764651298523R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.Table2.Name = "Table2"
            group44.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
            group44.Name = "detailTableGroup1"
            Me.Table2.RowGroups.Add(group44)
            Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(235.77999877929688R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.Table2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'formattingRule1
            '
            formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            formattingRule1.Style.Color = System.Drawing.Color.Navy
            '
            'TextBox18
            '
            Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox18.Name = "TextBox18"
            Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.677999973297119R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.Font.Name = "Arial"
            Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox18.Value = "=Fields.Nivel"
            '
            'TextBox21
            '
            Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.Font.Name = "Arial"
            Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox21.Value = "=Fields.Disc1"
            '
            'TextBox26
            '
            Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox26.Name = "TextBox26"
            Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.Font.Name = "Arial"
            Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox26.Value = "=Fields.Disc2"
            '
            'TextBox17
            '
            Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.Font.Name = "Arial"
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.StyleName = ""
            Me.TextBox17.Value = "=Fields.Disc3"
            '
            'TextBox19
            '
            Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.Font.Name = "Arial"
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.StyleName = ""
            Me.TextBox19.Value = "=Fields.Disc4"
            '
            'TextBox25
            '
            Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox25.Name = "TextBox25"
            Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.Font.Name = "Arial"
            Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox25.StyleName = ""
            Me.TextBox25.Value = "=Fields.Disc5"
            '
            'TextBox27
            '
            Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox27.Style.Font.Name = "Arial"
            Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox27.StyleName = ""
            Me.TextBox27.Value = "=Fields.Disc6"
            '
            'TextBox28
            '
            Me.TextBox28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            Me.TextBox28.Name = "TextBox28"
            Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox28.Style.Font.Name = "Arial"
            Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox28.StyleName = ""
            Me.TextBox28.Value = "=Fields.Disc7"
            '
            'RelatorioS003EX
            '
            Me.DataSource = Me.ObjectDataSource1
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
            Me.Name = "RelatorioS003EX"
            Me.PageSettings.Landscape = True
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Style.BackgroundColor = System.Drawing.Color.White
            styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
            Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        End Sub
    End Class
End Namespace
