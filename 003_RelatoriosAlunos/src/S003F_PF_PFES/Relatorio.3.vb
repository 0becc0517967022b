Namespace Relatorios.Alunos.S003F_PF_PFES
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart6()

        Dim reportSkin1 As New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.399999857!), Telerik.Reporting.Drawing.Unit.Cm(0.39999992!))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Name = "Arial"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= Fields.AV9"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.2999992!), Telerik.Reporting.Drawing.Unit.Cm(0.4999994!))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Color = System.Drawing.Color.Black
        Me.TextBox121.Style.Font.Name = "Arial"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "= Fields.AV1"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5999994!)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox130, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox132, Me.Shape1, Me.TextBox129, Me.TextBox64})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox130
        '
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.3362484!), Telerik.Reporting.Drawing.Unit.Cm(1.8999995!))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4637529!), Telerik.Reporting.Drawing.Unit.Cm(0.49990004!))
        Me.TextBox130.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox130.Value = "_____/_____/_____"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.3362484!), Telerik.Reporting.Drawing.Unit.Cm(1.3179161!))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4637547!), Telerik.Reporting.Drawing.Unit.Cm(0.58188307!))
        Me.TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox133.Value = "Data Reunião"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.7678738!), Telerik.Reporting.Drawing.Unit.Cm(1.3179161!))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5!), Telerik.Reporting.Drawing.Unit.Cm(1.1!))
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox134.Value = "{Fields.OrgaoGestao}"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.2604942!), Telerik.Reporting.Drawing.Unit.Cm(1.3179161!))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5!), Telerik.Reporting.Drawing.Unit.Cm(1.1!))
        Me.TextBox135.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox135.Value = " {Fields.Secretario}"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5999999!), Telerik.Reporting.Drawing.Unit.Cm(1.3179161!))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5!), Telerik.Reporting.Drawing.Unit.Cm(1.1!))
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox136.Value = "{Fields.DTNome}"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.0349998!), Telerik.Reporting.Drawing.Unit.Cm(1.3179161!))
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6331227!), Telerik.Reporting.Drawing.Unit.Cm(0.3999998!))
        Me.TextBox132.Style.Color = System.Drawing.Color.Gray
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox132.Value = "= Fields.IDRelatorio"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.9999995!))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7100143!), Telerik.Reporting.Drawing.Unit.Cm(0.13229166!))
        '
        'TextBox129
        '
        Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0807637!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3192363!), Telerik.Reporting.Drawing.Unit.Cm(0.9!))
        Me.TextBox129.Style.Color = System.Drawing.Color.Gray
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "Alunos - {Fields.NumeroAlunos}"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4002002!), Telerik.Reporting.Drawing.Unit.Cm(0.00020024617!))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.309814!), Telerik.Reporting.Drawing.Unit.Cm(0.9!))
        Me.TextBox64.Style.Color = System.Drawing.Color.Gray
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "= Fields.Legenda"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0000007!)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox3, Me.TextBox5, Me.txtAnoLetivo, Me.TextBox7, Me.TextBox6})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7001019!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308!))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.99969816!), Telerik.Reporting.Drawing.Unit.Cm(0.599999726!))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "PAUTA DE FREQUÊNCIA"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(-1.07238684E-07!))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.6999016!), Telerik.Reporting.Drawing.Unit.Cm(0.600000501!))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.NomeCurso"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.92635012!), Telerik.Reporting.Drawing.Unit.Cm(1.0000004!))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.7734489!), Telerik.Reporting.Drawing.Unit.Cm(0.5000002!))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Escola"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0262500122!), Telerik.Reporting.Drawing.Unit.Cm(1.0000004!))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8998999!), Telerik.Reporting.Drawing.Unit.Cm(0.5000002!))
        Me.txtAnoLetivo.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtAnoLetivo.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAnoLetivo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = "{Fields.AnoLetivo} - {Fields.Periodo} / {Fields.Ano} - Turma {Fields.Turma} "
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.0039597!), Telerik.Reporting.Drawing.Unit.Cm(1.0102863!))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4958427!), Telerik.Reporting.Drawing.Unit.Cm(0.5000002!))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Value = "_____/_____/_____"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.8039589!), Telerik.Reporting.Drawing.Unit.Cm(1.0102863!))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1997995!), Telerik.Reporting.Drawing.Unit.Cm(0.5000002!))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Value = "Afixado em:"
        '
        'RelatorioS003EX
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioS003EX"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        reportSkin1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        reportSkin1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        reportSkin1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {reportSkin1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.10013!)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
