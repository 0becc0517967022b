Namespace Relatorios.Alunos
Partial Class EB077
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart13()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        '
        'TextBox100
        '
        Me.TextBox100.KeepTogether = False
        Me.TextBox100.Multiline = False
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox100.Style.Color = System.Drawing.Color.Black
        Me.TextBox100.Style.Font.Bold = False
        Me.TextBox100.Style.Font.Name = "Arial"
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox100.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox100.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.FP14"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.TextBox49, Me.txtTituloDocente, Me.txtOrgaoGestao, Me.txtLocalidadeEscola, Me.TextBox94, Me.TextBox21, Me.TextBox253, Me.TextBox19, Me.TextBox30})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(1.7999005317687988R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.620521545410156R), Telerik.Reporting.Drawing.Unit.Cm(0.8087401390075684R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7999005317687988R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.620922088623047R), Telerik.Reporting.Drawing.Unit.Cm(2.2086424827575684R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.00003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.620922088623047R), Telerik.Reporting.Drawing.Unit.Cm(1.7999005317687988R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.420924186706543R), Telerik.Reporting.Drawing.Unit.Cm(2.608842372894287R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(152.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'TextBox49
        '
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.NotEqual, "= PageCount"))
        formattingRule8.Style.Visible = False
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.735210418701172R), Telerik.Reporting.Drawing.Unit.Cm(0.9350002408027649R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.425433486700058R))
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "(Assinatura e selo branco ou carimbo)"
        '
        'txtTituloDocente
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.NotEqual, "= PageCount"))
        formattingRule9.Style.Visible = False
        Me.txtTituloDocente.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.948957443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.1091664582490921R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.8256338834762573R))
        Me.txtTituloDocente.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTituloDocente.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloDocente.Value = ""
        '
        'txtOrgaoGestao
        '
        Me.txtOrgaoGestao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.txtOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.737916946411133R), Telerik.Reporting.Drawing.Unit.Cm(0.1091664582490921R))
        Me.txtOrgaoGestao.Name = "txtOrgaoGestao"
        Me.txtOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.8256338834762573R))
        Me.txtOrgaoGestao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOrgaoGestao.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtOrgaoGestao.Value = ""
        '
        'txtLocalidadeEscola
        '
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.NotEqual, "= PageCount"))
        formattingRule10.Style.Visible = False
        Me.txtLocalidadeEscola.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.txtLocalidadeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.473957061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.09999954700469971R))
        Me.txtLocalidadeEscola.Name = "txtLocalidadeEscola"
        Me.txtLocalidadeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.17333984375R), Telerik.Reporting.Drawing.Unit.Cm(0.44979971647262573R))
        Me.txtLocalidadeEscola.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLocalidadeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLocalidadeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLocalidadeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtLocalidadeEscola.Value = ""
        '
        'TextBox94
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.NotEqual, "= PageCount"))
        formattingRule11.Style.Visible = False
        Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.450092315673828R), Telerik.Reporting.Drawing.Unit.Cm(0.9350002408027649R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1706323623657227R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox94.Value = "_____/_____/_____"
        '
        'TextBox21
        '
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.NotEqual, "= PageCount"))
        formattingRule12.Style.Visible = False
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1091664582490921R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.626399993896484R), Telerik.Reporting.Drawing.Unit.Cm(0.8256335258483887R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "Legenda: I - Falta Injustificada; J - Falta Justificada; D - Falta Disciplinar; M" & _
            " - Falta de Material; P - Falta de Pontualidade; TPC - Falta Trabalho para Casa"
        '
        'TextBox253
        '
        Me.TextBox253.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox253.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5998998880386353R))
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(276.4459228515625R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox253.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox253.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox253.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:d}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.608841896057129R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Gray
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Impresso em:"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:d}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(2.608841896057129R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.718750476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox30.Style.Color = System.Drawing.Color.Gray
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Now()"
        Me.DataSource = Me.ObjectDataSource1
        '
        'Group1
        '
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Name = "Group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        '
        'RelatorioEB077
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RelatorioEB077"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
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
