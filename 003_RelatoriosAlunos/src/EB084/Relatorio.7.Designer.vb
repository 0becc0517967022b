Namespace Relatorios.Alunos.EB084
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim formattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule11 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox55
        '
        Me.TextBox55.Format = "{0:0.00}"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1775778532028198R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Name = "Tahoma"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "= Fields.TotalH"
        '
        'formattingRule41
        '
        formattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule41.Style.Color = System.Drawing.Color.Navy
        formattingRule41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule41})
        Me.TextBox56.Format = "{0:N0}"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8258950114250183R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Color = System.Drawing.Color.Black
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Name = "Tahoma"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "= Fields.TotalD"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0512499809265137R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.TextBox95, Me.PictureBox2, Me.txtMoradaEscola, Me.txtImpresso, Me.TextBox182})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.595417022705078R), Telerik.Reporting.Drawing.Unit.Cm(1.3677079677581787R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.06625747680664R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.594791412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.2035413533449173R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.105009078979492R), Telerik.Reporting.Drawing.Unit.Cm(0.3820834159851074R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.595417022705078R), Telerik.Reporting.Drawing.Unit.Cm(0.78562468290328978R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.06625747680664R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.17708301544189453R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.864563941955566R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox95.Style.Color = System.Drawing.Color.Gray
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox95.Value = "= Fields.IDRelatorio"
        '
        'PictureBox2
        '
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemRodape"))
        formattingRule42.Filters.Add(New Telerik.Reporting.Filter("=Fields.isCEF", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule42.Style.Visible = False
        Me.PictureBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule42})
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.17708301544189453R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.320000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.95999997854232788R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        '
        'txtMoradaEscola
        '
        formattingRule43.Filters.Add(New Telerik.Reporting.Filter("=Fields.isCEF", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule43.Style.Visible = False
        Me.txtMoradaEscola.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule43})
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.7229161262512207R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.785189628601074R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMoradaEscola.Value = ""
        '
        'txtImpresso
        '
        formattingRule44.Filters.Add(New Telerik.Reporting.Filter("=Fields.isCEF", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule44.Style.Visible = False
        Me.txtImpresso.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule44})
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.5334415435791016R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.7644681930542R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImpresso.Value = ""
        '
        'TextBox182
        '
        formattingRule45.Filters.Add(New Telerik.Reporting.Filter("=Fields.isCEF", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule45.Style.Visible = False
        Me.TextBox182.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule45})
        Me.TextBox182.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1332415342330933R))
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1787500381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox182.Style.Color = System.Drawing.Color.Gray
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox182.Value = "_____/_____/_____"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Void)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox5, Me.TextBox4, Me.TextBox7, Me.TextBox137})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(2.5232631983840292E-08R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.399800300598145R), Telerik.Reporting.Drawing.Unit.Cm(0.59999984502792358R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "RELAÇÃO DE HORAS FREQUENTADAS PELOS ALUNOS"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.652733325958252R), Telerik.Reporting.Drawing.Unit.Cm(0.50364071130752563R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "{Fields.NomeTurma}"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5035420060157776R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.DataDeXaY"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.089166641235352R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.98604154586792R), Telerik.Reporting.Drawing.Unit.Cm(0.50364065170288086R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Período"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.299799919128418R), Telerik.Reporting.Drawing.Unit.Cm(0.59999984502792358R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox137.Style.Color = System.Drawing.Color.White
        Me.TextBox137.Style.Font.Bold = True
        Me.TextBox137.Style.Font.Name = "Tahoma"
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox137.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "= Fields.AnoLetivo"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.GroupFooterSection1
        group1.GroupHeader = Me.GroupHeaderSection1
        group1.Name = "Group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB084"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule11.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule11})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
End Namespace
