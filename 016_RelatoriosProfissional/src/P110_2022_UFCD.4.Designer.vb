Partial Class P110_2022_UFCD
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart6()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim sizeU1 As Telerik.Reporting.Drawing.SizeU
        Dim itemBaseArray1() As Telerik.Reporting.ReportItemBase
        Dim pointU1 As Telerik.Reporting.Drawing.PointU
        Me.TextBox40.CanGrow = false
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.8554885387420654R))
        Me.TextBox40.Location = pointU1
        Me.TextBox40.Name = "TextBox40"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(41R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.TextBox40.Size = sizeU1
        Me.TextBox40.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox40.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox40.Value = " "
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.034862756729126R))
        Me.txtNomeCursoAnoInicioFim.Location = pointU1
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeCursoAnoInicioFim.Size = sizeU1
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = false
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75625228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.8523634672164917R))
        Me.pbLogoSoMinEducacao.Location = pointU1
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinEducacao.Size = sizeU1
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75625228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.8523634672164917R))
        Me.pbLogoSoMinTrabalho.Location = pointU1
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinTrabalho.Size = sizeU1
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3469457626342773R))
        Me.txtNomeEscola.Location = pointU1
        Me.txtNomeEscola.Name = "txtNomeEscola"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.99980163574219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeEscola.Size = sizeU1
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = true
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.TextBox3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left),Telerik.Reporting.AnchoringStyles)
        Me.TextBox3.CanGrow = false
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.6702792644500732R))
        Me.TextBox3.Location = pointU1
        Me.TextBox3.Name = "TextBox3"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(41R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.TextBox3.Size = sizeU1
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Green
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Value = " "
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.93062686920166R), Telerik.Reporting.Drawing.Unit.Cm(0.8523634672164917R))
        Me.pbLogoMinTrabalho.Location = pointU1
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinTrabalho.Size = sizeU1
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.pbLogoDireita.Location = pointU1
        Me.pbLogoDireita.Name = "pbLogoDireita"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoDireita.Size = sizeU1
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R))
        Me.txtTituloRelatorio.Location = pointU1
        Me.txtTituloRelatorio.Name = "txtTituloRelatorio"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtTituloRelatorio.Size = sizeU1
        Me.txtTituloRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtTituloRelatorio.Style.Font.Bold = true
        Me.txtTituloRelatorio.Style.Font.Name = "Tahoma"
        Me.txtTituloRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloRelatorio.Value = ""
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.793540954589844R), Telerik.Reporting.Drawing.Unit.Cm(0.8523634672164917R))
        Me.pbLogoMinEducacao.Location = pointU1
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinEducacao.Size = sizeU1
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
        Me.txtTurma.Location = pointU1
        Me.txtTurma.Name = "txtTurma"
        sizeU1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtTurma.Size = sizeU1
        Me.txtTurma.Style.Font.Name = "Tahoma"
        Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = ""
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Pagina"))
        group1.Name = "group"
        group1.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Pagina", Telerik.Reporting.SortDirection.Asc))
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        itemBaseArray1 = New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1, Me.PageHeaderSection1}
        Me.Items.AddRange(itemBaseArray1)
        Me.Name = "Relatorio_PautaClassificacoes_P110"
        Me.PageSettings.Landscape = true
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(41R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
