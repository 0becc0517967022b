Namespace Relatorios.Alunos
Partial Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart8()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim EB152_ComAverbamento_group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule15 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'txtTituloDocente
        '
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeDT", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule14.Style.Visible = False
        Me.txtTituloDocente.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.txtTituloDocente.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloDocente.Value = ""
        '
        'txtTituloSecretario
        '
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeSecretario", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule15.Style.Visible = False
        Me.txtTituloSecretario.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.txtTituloSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtTituloSecretario.Name = "txtTituloSecretario"
        Me.txtTituloSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.txtTituloSecretario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloSecretario.Value = ""
        '
        'txtSecretario
        '
        Me.txtSecretario.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.txtSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
        Me.txtSecretario.Name = "txtSecretario"
        Me.txtSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSecretario.Value = ""
        '
        'txtDTNome
        '
        Me.txtDTNome.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.txtDTNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
        Me.txtDTNome.Name = "txtDTNome"
        Me.txtDTNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDTNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDTNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDTNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDTNome.Value = ""
        '
        'txtNomeOrgaoGestao
        '
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeDiretor", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule16.Style.Visible = False
        Me.txtNomeOrgaoGestao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.txtNomeOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
        Me.txtNomeOrgaoGestao.Name = "txtNomeOrgaoGestao"
        Me.txtNomeOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNomeOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeOrgaoGestao.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7798089981079102R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtIDRelatorio.Value = ""
        '
        'TextBox53
        '
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeData", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule17.Style.Visible = False
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.650001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0500013828277588R), Telerik.Reporting.Drawing.Unit.Cm(0.60604906082153321R))
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Value = "Data Reunião:"
        '
        'TextBox100
        '
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeData", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule18.Style.Visible = False
        Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.650001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.81770765781402588R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0500013828277588R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox100.Value = "_____/_____/_____"
        '
        'htmlLegenda
        '
        Me.htmlLegenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.htmlLegenda.Name = "htmlLegenda"
        Me.htmlLegenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(1.6641668081283569R))
        Me.htmlLegenda.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.htmlLegenda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.htmlLegenda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlLegenda.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB152_ComAverbamento.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'EB152_ComAverbamento
        '
        Me.DataSource = Me.ObjectDataSource1
        EB152_ComAverbamento_group.GroupFooter = Me.groupFooterSection
        EB152_ComAverbamento_group.GroupHeader = Me.groupHeaderSection
        EB152_ComAverbamento_group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        EB152_ComAverbamento_group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {EB152_ComAverbamento_group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EB152"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule15.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule15})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(39.69990158081055R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
End Namespace
