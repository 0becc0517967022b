Namespace Relatorios.Alunos
Partial Public Class EB152_Profissionalizante
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
		Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
		Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
		Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		'
		'formattingRule4
		'
		formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeDT", Telerik.Reporting.FilterOperator.Equal, "True"))
		formattingRule4.Style.Visible = False
		'
		'txtTituloDocente
		'
		Me.txtTituloDocente.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
		Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
		Me.txtTituloDocente.Name = "txtTituloDocente"
		Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
		Me.txtTituloDocente.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
		Me.txtTituloDocente.Value = ""
		'
		'formattingRule5
		'
		formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeSecretario", Telerik.Reporting.FilterOperator.Equal, "True"))
		formattingRule5.Style.Visible = False
		'
		'txtTituloSecretario
		'
		Me.txtTituloSecretario.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
		Me.txtTituloSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
		Me.txtTituloSecretario.Name = "txtTituloSecretario"
		Me.txtTituloSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
		Me.txtTituloSecretario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtTituloSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtTituloSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtTituloSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
		Me.txtTituloSecretario.Value = ""
		'
		'txtSecretario
		'
		Me.txtSecretario.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
		Me.txtSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
		Me.txtSecretario.Name = "txtSecretario"
		Me.txtSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.txtSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtSecretario.Value = ""
		'
		'txtDTNome
		'
		Me.txtDTNome.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
		Me.txtDTNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
		Me.txtDTNome.Name = "txtDTNome"
		Me.txtDTNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.txtDTNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDTNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDTNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDTNome.Value = ""
		'
		'formattingRule6
		'
		formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeDiretor", Telerik.Reporting.FilterOperator.Equal, "True"))
		formattingRule6.Style.Visible = False
		'
		'txtNomeOrgaoGestao
		'
		Me.txtNomeOrgaoGestao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
		Me.txtNomeOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
		Me.txtNomeOrgaoGestao.Name = "txtNomeOrgaoGestao"
		Me.txtNomeOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.txtNomeOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtNomeOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtNomeOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtNomeOrgaoGestao.Value = ""
		'
		'txtIDRelatorio
		'
		Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
		Me.txtIDRelatorio.Name = "txtIDRelatorio"
		Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7798089981079102R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
		Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
		Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.txtIDRelatorio.Value = ""
		'
		'formattingRule7
		'
		formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeData", Telerik.Reporting.FilterOperator.Equal, "True"))
		formattingRule7.Style.Visible = False
		'
		'TextBox53
		'
		Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
		Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.650001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
		Me.TextBox53.Name = "TextBox53"
		Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.050001382827759R), Telerik.Reporting.Drawing.Unit.Cm(0.6060490608215332R))
		Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox53.Value = "Data Reunião:"
		'
		'formattingRule8
		'
		formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeData", Telerik.Reporting.FilterOperator.Equal, "True"))
		formattingRule8.Style.Visible = False
		'
		'TextBox100
		'
		Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
		Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.650001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.8177076578140259R))
		Me.TextBox100.Name = "TextBox100"
		Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.050001382827759R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
		Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox100.Value = "_____/_____/_____"
		'
		'htmlLegenda
		'
		Me.htmlLegenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
		Me.htmlLegenda.Name = "htmlLegenda"
		Me.htmlLegenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(1.664166808128357R))
		Me.htmlLegenda.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.htmlLegenda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
		Me.htmlLegenda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.htmlLegenda.Value = ""
		'
		'ObjectDataSource1
		'
		Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB152_ComAverbamento.Source)
		Me.ObjectDataSource1.Name = "ObjectDataSource1"
		'
		'EB152_Profissionalizante
		'
		Me.DataSource = Me.ObjectDataSource1
		group2.GroupFooter = Me.groupFooterSection
		group2.GroupHeader = Me.groupHeaderSection
		group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
		group2.Name = "group"
		Me.Groups.AddRange(New Telerik.Reporting.Group() {group2})
		Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
		Me.Name = "EB152"
		Me.PageSettings.Landscape = True
		Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
		Me.Style.BackgroundColor = System.Drawing.Color.White
		styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
		styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
		styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
		Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
		Me.Width = Telerik.Reporting.Drawing.Unit.Cm(39.69990158081055R)
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
End Class
End Namespace
