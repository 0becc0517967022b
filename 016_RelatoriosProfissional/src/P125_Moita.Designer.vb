Partial Class P125_Moita
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim InstanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtMes = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCurso = New Telerik.Reporting.TextBox()
        Me.txtTurma = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtNotas = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupFooterSection.KeepTogether = False
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.999999523162842R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(11.29999828338623R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.HtmlTextBox1)
        Me.Table1.Body.SetCellContent(0, 1, Me.HtmlTextBox2)
        Me.Table1.Body.SetCellContent(0, 2, Me.Panel3)
        TableGroup1.Name = "tableGroup"
        TableGroup2.Name = "tableGroup1"
        TableGroup3.Name = "tableGroup2"
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.None
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1, Me.HtmlTextBox2, Me.Panel3})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup4.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup4)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R))
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R))
        Me.HtmlTextBox1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.HtmlTextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox1.Style.Color = System.Drawing.Color.FromArgb(9, 67, 180)
        Me.HtmlTextBox1.Style.Font.Bold = False
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.HtmlTextBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.HtmlTextBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<strong><span style=""font-size: 7pt"">{GetValue(Fields.Indicador)}</span></strong><br /><span style=""font-size: 6pt"">{GetValue(Fields.IndicadorExtra)}</span>"
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R))
        Me.HtmlTextBox2.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.HtmlTextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox2.Style.Color = System.Drawing.Color.FromArgb(0, 112, 192)
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.HtmlTextBox2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.HtmlTextBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.HtmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "= GetValue(Fields.Dados)"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.799899160861969R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.None
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtMes})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39989912509918213R))
        '
        'TextBox1
        '
        Me.TextBox1.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = " "
        '
        'txtMes
        '
        Me.txtMes.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMes.Name = "txtMes"
        Me.txtMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39989912509918213R))
        Me.txtMes.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtMes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMes.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMes.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMes.Style.Font.Bold = True
        Me.txtMes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMes.Value = ""
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.None
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.39989912509918213R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        '
        'TextBox2
        '
        Me.TextBox2.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.Color = System.Drawing.Color.FromArgb(9, 67, 180)
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Indicadores"
        '
        'TextBox3
        '
        Me.TextBox3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.Color = System.Drawing.Color.FromArgb(9, 67, 180)
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Dados"
        '
        'TextBox4
        '
        Me.TextBox4.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.Color = System.Drawing.Color.FromArgb(9, 67, 180)
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox4.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Observações"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0001003742218018R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox6.Style.Color = System.Drawing.Color.FromArgb(0, 112, 192)
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.875407695770264R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.88031578063965R), Telerik.Reporting.Drawing.Unit.Cm(0.20000091195106506R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39677485823631287R), Telerik.Reporting.Drawing.Unit.Cm(0.20000091195106506R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtTitulo.Style.Color = System.Drawing.Color.Black
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = ""
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.674574375152588R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.674574375152588R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.500199317932129R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.1000003814697266R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoMinTrabalho, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtTitulo, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoMinEducacao, Me.txtCurso, Me.txtTurma})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCurso
        '
        Me.txtCurso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.txtCurso.Name = "txtCurso"
        Me.txtCurso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtCurso.Style.Color = System.Drawing.Color.Black
        Me.txtCurso.Style.Font.Bold = True
        Me.txtCurso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCurso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCurso.Value = "Curso: Técnico Auxiliar de Saúde - 2022/2025"
        '
        'txtTurma
        '
        Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.500199317932129R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499798774719238R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtTurma.Style.Color = System.Drawing.Color.Black
        Me.txtTurma.Style.Font.Bold = True
        Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = ""
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        Me.PageHeaderSection1.PrintOnFirstPage = False
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtNotas})
        Me.ReportFooterSection1.KeepTogether = False
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000999331474304R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99970054626465R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.TextBox5.Style.Color = System.Drawing.Color.FromArgb(132, 22, 14)
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Notas:"
        '
        'txtNotas
        '
        Me.txtNotas.KeepTogether = False
        Me.txtNotas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9003003239631653R))
        Me.txtNotas.Name = "txtNotas"
        Me.txtNotas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999801635742188R), Telerik.Reporting.Drawing.Unit.Cm(1.5995994806289673R))
        Me.txtNotas.Style.Color = System.Drawing.Color.Black
        Me.txtNotas.Style.Font.Bold = False
        Me.txtNotas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNotas.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtNotas.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtNotas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNotas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNotas.Value = ""
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReport1})
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R))
        Me.Panel3.StyleName = ""
        '
        'SubReport1
        '
        Me.SubReport1.Bindings.Add(New Telerik.Reporting.Binding("ReportSource", "= GetCtrl(Fields.Observacoes, Fields.LinhasTabela)"))
        Me.SubReport1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SubReport1.Name = "SubReport1"
        InstanceReportSource1.ReportDocument = Nothing
        Me.SubReport1.ReportSource = InstanceReportSource1
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R))
        Me.SubReport1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.SubReport1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.SubReport1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.SubReport1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.SubReport1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.SubReport1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.SubReport1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.SubReport1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.SubReport1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        '
        'P125_Moita
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.ReportHeaderSection1, Me.PageHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "P125"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtTitulo As Telerik.Reporting.TextBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents txtCurso As Telerik.Reporting.TextBox
    Private WithEvents txtTurma As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtMes As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents txtNotas As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
End Class
