Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
    Partial Class Relatorio
        Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

        Private Sub InitializeComponentPart25()
            Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim Group25 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim Group26 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            '
            'TextBox281
            '
            Me.TextBox281.Name = "TextBox281"
            Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox281.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox281.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox281.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox281.Style.Color = System.Drawing.Color.Black
            Me.TextBox281.Style.Font.Name = "Arial"
            Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox281.Value = "= Fields.Al7"
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8064569234848022R)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.TextBox27, Me.TextBox25, Me.txtIDRelatorio, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox93, Me.TextBox94})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'FormattingRule1
            '
            FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.EscondeDiretor", Telerik.Reporting.FilterOperator.Equal, "True"))
            FormattingRule1.StopIfTrue = True
            FormattingRule1.Style.Visible = False
            Me.TextBox28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.24541664123535R), Telerik.Reporting.Drawing.Unit.Cm(1.2064589262008667R))
            Me.TextBox28.Name = "TextBox28"
            Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox28.Value = "= Fields.NomeOrgaoGestao"
            '
            'FormattingRule2
            '
            FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.EscondeDT", Telerik.Reporting.FilterOperator.Equal, "True"))
            FormattingRule2.StopIfTrue = True
            FormattingRule2.Style.Visible = False
            Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
            Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.165416717529297R), Telerik.Reporting.Drawing.Unit.Cm(1.2064589262008667R))
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox27.Value = "= Fields.DT"
            '
            'FormattingRule5
            '
            FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.EscondeSecretario", Telerik.Reporting.FilterOperator.Equal, "True"))
            FormattingRule5.StopIfTrue = True
            FormattingRule5.Style.Visible = False
            Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
            Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.058958053588867R), Telerik.Reporting.Drawing.Unit.Cm(1.2064589262008667R))
            Me.TextBox25.Name = "TextBox25"
            Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox25.Value = "= Fields.Secretario"
            '
            'txtIDRelatorio
            '
            Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.898950576782227R), Telerik.Reporting.Drawing.Unit.Cm(0.042292315512895584R))
            Me.txtIDRelatorio.Name = "txtIDRelatorio"
            Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7798089981079102R), Telerik.Reporting.Drawing.Unit.Cm(0.4735410213470459R))
            Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
            Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtIDRelatorio.Value = ""
            '
            'FormattingRule8
            '
            FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("=Fields.EscondeSecretario", Telerik.Reporting.FilterOperator.Equal, "True"))
            FormattingRule8.StopIfTrue = True
            FormattingRule8.Style.Visible = False
            Me.TextBox87.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
            Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.058958053588867R), Telerik.Reporting.Drawing.Unit.Cm(0.042292315512895584R))
            Me.TextBox87.Name = "TextBox87"
            Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
            Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox87.Value = "O(a) {Fields.TituloSecretario}"
            '
            'TextBox88
            '
            Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
            Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.165416717529297R), Telerik.Reporting.Drawing.Unit.Cm(0.042292315512895584R))
            Me.TextBox88.Name = "TextBox88"
            Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
            Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox88.Value = "O(a) {Fields.TituloDocente}"
            '
            'TextBox89
            '
            Me.TextBox89.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
            Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.24541664123535R), Telerik.Reporting.Drawing.Unit.Cm(0.042292315512895584R))
            Me.TextBox89.Name = "TextBox89"
            Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
            Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox89.Value = "O(a) {Fields.OrgaoGestao}"
            '
            'FormattingRule9
            '
            FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("=Fields.Escondedata", Telerik.Reporting.FilterOperator.Equal, "True"))
            FormattingRule9.StopIfTrue = True
            FormattingRule9.Style.Visible = False
            Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
            Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.24604034423828R), Telerik.Reporting.Drawing.Unit.Cm(0.04777001589536667R))
            Me.TextBox90.Name = "TextBox90"
            Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.4680632948875427R))
            Me.TextBox90.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox90.Value = "Data Reunião"
            '
            'TextBox93
            '
            Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.042292315512895584R))
            Me.TextBox93.Name = "TextBox93"
            Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.449899196624756R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
            Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox93.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
            Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.TextBox93.Style.Visible = True
            Me.TextBox93.Value = "= Fields.Legenda"
            '
            'FormattingRule11
            '
            FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("=Fields.Escondedata", Telerik.Reporting.FilterOperator.Equal, "True"))
            FormattingRule11.StopIfTrue = True
            FormattingRule11.Style.Visible = False
            Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
            Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.24604034423828R), Telerik.Reporting.Drawing.Unit.Cm(0.5160335898399353R))
            Me.TextBox94.Name = "TextBox94"
            Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
            Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
            Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TextBox94.Value = "_____/_____/_____"
            '
            'ObjectDataSource1
            '
            Me.ObjectDataSource1.DataSource = GetType(Formula)
            Me.ObjectDataSource1.Name = "ObjectDataSource1"
            '
            'ReportHeaderSection1
            '
            Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R)
            Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox3})
            Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
            '
            'TextBox1
            '
            Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.70009994506836R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.99970006942749R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox1.Style.Color = System.Drawing.Color.White
            Me.TextBox1.Style.Font.Bold = True
            Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox1.Value = "PAUTA DE FREQUÊNCIA"
            '
            'TextBox4
            '
            Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.899899959564209R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox4.Style.Color = System.Drawing.Color.Navy
            Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox4.Value = "{Fields.AnoLetivo} - {Fields.Periodo} / {Fields.Ano} - {Fields.Turma}"
            '
            'TextBox5
            '
            Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.900099754333496R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.747100830078125R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox5.Style.Color = System.Drawing.Color.Black
            Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox5.Value = "= Fields.NomeEscola"
            '
            'TextBox6
            '
            Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.960416793823242R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox6.Value = "Afixado em:"
            '
            'TextBox7
            '
            Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.18291664123535R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.495842695236206R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox7.Value = "_____/_____/_____"
            '
            'TextBox3
            '
            Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001002576609607786R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
            Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox3.Style.Color = System.Drawing.Color.White
            Me.TextBox3.Style.Font.Bold = True
            Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox3.Value = "= Fields.NomeCurso"
            '
            'ReportFooterSection1
            '
            Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000008821487427R)
            Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox91})
            Me.ReportFooterSection1.Name = "ReportFooterSection1"
            '
            'TextBox91
            '
            Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
            Me.TextBox91.Name = "TextBox91"
            Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25.074790954589844R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox91.Style.Color = System.Drawing.Color.Gray
            Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox91.Value = "Alunos - {Count(Fields.Nome)}         AM - Anulou Matricula; TR - Transferido; EF - " & _
                "Excluído por Faltas"
            '
            'Relatorio
            '
            Me.DataSource = Me.ObjectDataSource1
            Group25.GroupFooter = Me.GroupFooterSection1
            Group25.GroupHeader = Me.GroupHeaderSection1
            Group25.Name = "Group1"
            Group26.GroupFooter = Me.GroupFooterSection2
            Group26.GroupHeader = Me.GroupHeaderSection2
            Group26.Name = "Group2"
            Group1.GroupFooter = Me.GroupFooterSection3
            Group1.GroupHeader = Me.GroupHeaderSection3
            Group1.Name = "Group3"
            Me.Groups.AddRange(New Telerik.Reporting.Group() {Group25, Group26, Group1})
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
            Me.Name = "RelatorioSEC015_PautaFrequencia_Tecnologico_A4_Alineas"
            Me.PageSettings.Landscape = True
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Style.BackgroundColor = System.Drawing.Color.White
            StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
            Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub

#End Region

    End Class
End Namespace
