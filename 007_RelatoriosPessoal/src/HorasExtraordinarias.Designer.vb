Partial Class HorasExtraordinarias
	Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim tgProcesso As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgNome As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AC As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AC_D As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AC_D_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AC_D_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AC_N As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AC_N_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AC_N_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AA As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AA_D As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AA_D_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AA_D_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AA_N As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AA_N_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHL_AA_N_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AC As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AC_D As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AC_D_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AC_D_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AC_N As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AC_N_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AC_N_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AA As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AA_D As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AA_D_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AA_D_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AA_N As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AA_N_1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tgHNL_AA_N_2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim totalTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtAnoMes = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.txtHdrProcesso = New Telerik.Reporting.TextBox()
        Me.txtHdrNome = New Telerik.Reporting.TextBox()
        Me.txtHdrHL = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AC = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AC_D = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AC_D_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AC_D_2 = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AC_N = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AC_N_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AC_N_2 = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AA = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AA_D = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AA_D_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AA_D_2 = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AA_N = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AA_N_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHL_AA_N_2 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AC = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AC_D = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AC_D_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AC_D_2 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AC_N = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AC_N_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AC_N_2 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AA = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AA_D = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AA_D_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AA_D_2 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AA_N = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AA_N_1 = New Telerik.Reporting.TextBox()
        Me.txtHdrHNL_AA_N_2 = New Telerik.Reporting.TextBox()
        Me.txtCellProcesso = New Telerik.Reporting.TextBox()
        Me.txtCellNome = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AC_D_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AC_D_2 = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AC_N_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AC_N_2 = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AA_D_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AA_D_2 = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AA_N_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHL_AA_N_2 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AC_D_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AC_D_2 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AC_N_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AC_N_2 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AA_D_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AA_D_2 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AA_N_1 = New Telerik.Reporting.TextBox()
        Me.txtCellHNL_AA_N_2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.9R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNomeEscola.Style.Font.Name = "Tahoma"
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = "= Fields.NomeEscola"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ImgCabecalho"))
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.9R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.74R), Telerik.Reporting.Drawing.Unit.Cm(1.46R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtAnoMes})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtTitulo.Style.Font.Name = "Tahoma"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "HORAS EXTRAORDINÁRIAS"
        '
        'txtAnoMes
        '
        Me.txtAnoMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtAnoMes.Name = "txtAnoMes"
        Me.txtAnoMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtAnoMes.Style.Font.Name = "Tahoma"
        Me.txtAnoMes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoMes.Style.Font.Bold = True
        Me.txtAnoMes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoMes.Value = "= Fields.AnoMes"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'txtHdrProcesso
        '
        Me.txtHdrProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrProcesso.Name = "txtHdrProcesso"
        Me.txtHdrProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtHdrProcesso.Style.Font.Name = "Tahoma"
        Me.txtHdrProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrProcesso.Style.Font.Bold = True
        Me.txtHdrProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrProcesso.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrProcesso.Value = "PROCESSO"
        '
        'txtHdrNome
        '
        Me.txtHdrNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrNome.Name = "txtHdrNome"
        Me.txtHdrNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtHdrNome.Style.Font.Name = "Tahoma"
        Me.txtHdrNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrNome.Style.Font.Bold = True
        Me.txtHdrNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrNome.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrNome.Value = "NOME"
        '
        'txtHdrHL
        '
        Me.txtHdrHL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL.Name = "txtHdrHL"
        Me.txtHdrHL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL.Style.Font.Name = "Tahoma"
        Me.txtHdrHL.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL.Style.Font.Bold = True
        Me.txtHdrHL.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL.Value = "HL"
        '
        'txtHdrHL_AC
        '
        Me.txtHdrHL_AC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AC.Name = "txtHdrHL_AC"
        Me.txtHdrHL_AC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AC.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AC.Style.Font.Bold = True
        Me.txtHdrHL_AC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AC.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AC.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AC.Value = "AC"
        '
        'txtHdrHL_AC_D
        '
        Me.txtHdrHL_AC_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AC_D.Name = "txtHdrHL_AC_D"
        Me.txtHdrHL_AC_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AC_D.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AC_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AC_D.Style.Font.Bold = True
        Me.txtHdrHL_AC_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AC_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AC_D.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AC_D.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AC_D.Value = "D"
        '
        'txtHdrHL_AC_D_1
        '
        Me.txtHdrHL_AC_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AC_D_1.Name = "txtHdrHL_AC_D_1"
        Me.txtHdrHL_AC_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AC_D_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AC_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AC_D_1.Style.Font.Bold = True
        Me.txtHdrHL_AC_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AC_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AC_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AC_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AC_D_1.Value = "1"
        '
        'txtHdrHL_AC_D_2
        '
        Me.txtHdrHL_AC_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AC_D_2.Name = "txtHdrHL_AC_D_2"
        Me.txtHdrHL_AC_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AC_D_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AC_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AC_D_2.Style.Font.Bold = True
        Me.txtHdrHL_AC_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AC_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AC_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AC_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AC_D_2.Value = "2"
        '
        'txtHdrHL_AC_N
        '
        Me.txtHdrHL_AC_N.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AC_N.Name = "txtHdrHL_AC_N"
        Me.txtHdrHL_AC_N.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AC_N.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AC_N.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AC_N.Style.Font.Bold = True
        Me.txtHdrHL_AC_N.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AC_N.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AC_N.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AC_N.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AC_N.Value = "N"
        '
        'txtHdrHL_AC_N_1
        '
        Me.txtHdrHL_AC_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AC_N_1.Name = "txtHdrHL_AC_N_1"
        Me.txtHdrHL_AC_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AC_N_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AC_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AC_N_1.Style.Font.Bold = True
        Me.txtHdrHL_AC_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AC_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AC_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AC_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AC_N_1.Value = "1"
        '
        'txtHdrHL_AC_N_2
        '
        Me.txtHdrHL_AC_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AC_N_2.Name = "txtHdrHL_AC_N_2"
        Me.txtHdrHL_AC_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AC_N_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AC_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AC_N_2.Style.Font.Bold = True
        Me.txtHdrHL_AC_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AC_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AC_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AC_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AC_N_2.Value = "2"
        '
        'txtHdrHL_AA
        '
        Me.txtHdrHL_AA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AA.Name = "txtHdrHL_AA"
        Me.txtHdrHL_AA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AA.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AA.Style.Font.Bold = True
        Me.txtHdrHL_AA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AA.Value = "AA"
        '
        'txtHdrHL_AA_D
        '
        Me.txtHdrHL_AA_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AA_D.Name = "txtHdrHL_AA_D"
        Me.txtHdrHL_AA_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AA_D.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AA_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AA_D.Style.Font.Bold = True
        Me.txtHdrHL_AA_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AA_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AA_D.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AA_D.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AA_D.Value = "D"
        '
        'txtHdrHL_AA_D_1
        '
        Me.txtHdrHL_AA_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AA_D_1.Name = "txtHdrHL_AA_D_1"
        Me.txtHdrHL_AA_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AA_D_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AA_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AA_D_1.Style.Font.Bold = True
        Me.txtHdrHL_AA_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AA_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AA_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AA_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AA_D_1.Value = "1"
        '
        'txtHdrHL_AA_D_2
        '
        Me.txtHdrHL_AA_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AA_D_2.Name = "txtHdrHL_AA_D_2"
        Me.txtHdrHL_AA_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AA_D_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AA_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AA_D_2.Style.Font.Bold = True
        Me.txtHdrHL_AA_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AA_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AA_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AA_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AA_D_2.Value = "2"
        '
        'txtHdrHL_AA_N
        '
        Me.txtHdrHL_AA_N.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AA_N.Name = "txtHdrHL_AA_N"
        Me.txtHdrHL_AA_N.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AA_N.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AA_N.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AA_N.Style.Font.Bold = True
        Me.txtHdrHL_AA_N.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AA_N.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AA_N.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AA_N.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AA_N.Value = "N"
        '
        'txtHdrHL_AA_N_1
        '
        Me.txtHdrHL_AA_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AA_N_1.Name = "txtHdrHL_AA_N_1"
        Me.txtHdrHL_AA_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AA_N_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AA_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AA_N_1.Style.Font.Bold = True
        Me.txtHdrHL_AA_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AA_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AA_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AA_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AA_N_1.Value = "1"
        '
        'txtHdrHL_AA_N_2
        '
        Me.txtHdrHL_AA_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHL_AA_N_2.Name = "txtHdrHL_AA_N_2"
        Me.txtHdrHL_AA_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHL_AA_N_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHL_AA_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHL_AA_N_2.Style.Font.Bold = True
        Me.txtHdrHL_AA_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHL_AA_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHL_AA_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHL_AA_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHL_AA_N_2.Value = "2"
        '
        'txtHdrHNL
        '
        Me.txtHdrHNL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL.Name = "txtHdrHNL"
        Me.txtHdrHNL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL.Style.Font.Bold = True
        Me.txtHdrHNL.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL.Value = "HNL"
        '
        'txtHdrHNL_AC
        '
        Me.txtHdrHNL_AC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AC.Name = "txtHdrHNL_AC"
        Me.txtHdrHNL_AC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AC.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AC.Style.Font.Bold = True
        Me.txtHdrHNL_AC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AC.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AC.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AC.Value = "AC"
        '
        'txtHdrHNL_AC_D
        '
        Me.txtHdrHNL_AC_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AC_D.Name = "txtHdrHNL_AC_D"
        Me.txtHdrHNL_AC_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AC_D.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AC_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AC_D.Style.Font.Bold = True
        Me.txtHdrHNL_AC_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AC_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AC_D.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AC_D.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AC_D.Value = "D"
        '
        'txtHdrHNL_AC_D_1
        '
        Me.txtHdrHNL_AC_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AC_D_1.Name = "txtHdrHNL_AC_D_1"
        Me.txtHdrHNL_AC_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AC_D_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AC_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AC_D_1.Style.Font.Bold = True
        Me.txtHdrHNL_AC_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AC_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AC_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AC_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AC_D_1.Value = "1"
        '
        'txtHdrHNL_AC_D_2
        '
        Me.txtHdrHNL_AC_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AC_D_2.Name = "txtHdrHNL_AC_D_2"
        Me.txtHdrHNL_AC_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AC_D_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AC_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AC_D_2.Style.Font.Bold = True
        Me.txtHdrHNL_AC_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AC_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AC_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AC_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AC_D_2.Value = "2"
        '
        'txtHdrHNL_AC_N
        '
        Me.txtHdrHNL_AC_N.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AC_N.Name = "txtHdrHNL_AC_N"
        Me.txtHdrHNL_AC_N.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AC_N.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AC_N.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AC_N.Style.Font.Bold = True
        Me.txtHdrHNL_AC_N.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AC_N.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AC_N.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AC_N.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AC_N.Value = "N"
        '
        'txtHdrHNL_AC_N_1
        '
        Me.txtHdrHNL_AC_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AC_N_1.Name = "txtHdrHNL_AC_N_1"
        Me.txtHdrHNL_AC_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AC_N_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AC_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AC_N_1.Style.Font.Bold = True
        Me.txtHdrHNL_AC_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AC_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AC_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AC_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AC_N_1.Value = "1"
        '
        'txtHdrHNL_AC_N_2
        '
        Me.txtHdrHNL_AC_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AC_N_2.Name = "txtHdrHNL_AC_N_2"
        Me.txtHdrHNL_AC_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AC_N_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AC_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AC_N_2.Style.Font.Bold = True
        Me.txtHdrHNL_AC_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AC_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AC_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AC_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AC_N_2.Value = "2"
        '
        'txtHdrHNL_AA
        '
        Me.txtHdrHNL_AA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AA.Name = "txtHdrHNL_AA"
        Me.txtHdrHNL_AA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AA.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AA.Style.Font.Bold = True
        Me.txtHdrHNL_AA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AA.Value = "AA"
        '
        'txtHdrHNL_AA_D
        '
        Me.txtHdrHNL_AA_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AA_D.Name = "txtHdrHNL_AA_D"
        Me.txtHdrHNL_AA_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AA_D.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AA_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AA_D.Style.Font.Bold = True
        Me.txtHdrHNL_AA_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AA_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AA_D.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AA_D.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AA_D.Value = "D"
        '
        'txtHdrHNL_AA_D_1
        '
        Me.txtHdrHNL_AA_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AA_D_1.Name = "txtHdrHNL_AA_D_1"
        Me.txtHdrHNL_AA_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AA_D_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AA_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AA_D_1.Style.Font.Bold = True
        Me.txtHdrHNL_AA_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AA_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AA_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AA_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AA_D_1.Value = "1"
        '
        'txtHdrHNL_AA_D_2
        '
        Me.txtHdrHNL_AA_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AA_D_2.Name = "txtHdrHNL_AA_D_2"
        Me.txtHdrHNL_AA_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AA_D_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AA_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AA_D_2.Style.Font.Bold = True
        Me.txtHdrHNL_AA_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AA_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AA_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AA_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AA_D_2.Value = "2"
        '
        'txtHdrHNL_AA_N
        '
        Me.txtHdrHNL_AA_N.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AA_N.Name = "txtHdrHNL_AA_N"
        Me.txtHdrHNL_AA_N.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AA_N.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AA_N.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AA_N.Style.Font.Bold = True
        Me.txtHdrHNL_AA_N.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AA_N.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AA_N.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AA_N.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AA_N.Value = "N"
        '
        'txtHdrHNL_AA_N_1
        '
        Me.txtHdrHNL_AA_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AA_N_1.Name = "txtHdrHNL_AA_N_1"
        Me.txtHdrHNL_AA_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AA_N_1.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AA_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AA_N_1.Style.Font.Bold = True
        Me.txtHdrHNL_AA_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AA_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AA_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AA_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AA_N_1.Value = "1"
        '
        'txtHdrHNL_AA_N_2
        '
        Me.txtHdrHNL_AA_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHdrHNL_AA_N_2.Name = "txtHdrHNL_AA_N_2"
        Me.txtHdrHNL_AA_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHdrHNL_AA_N_2.Style.Font.Name = "Tahoma"
        Me.txtHdrHNL_AA_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHdrHNL_AA_N_2.Style.Font.Bold = True
        Me.txtHdrHNL_AA_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHdrHNL_AA_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHdrHNL_AA_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHdrHNL_AA_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHdrHNL_AA_N_2.Value = "2"
        '
        'txtCellProcesso
        '
        Me.txtCellProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellProcesso.Name = "txtCellProcesso"
        Me.txtCellProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellProcesso.Style.Font.Name = "Tahoma"
        Me.txtCellProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellProcesso.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellProcesso.Value = "=Fields.Processo"
        '
        'txtCellNome
        '
        Me.txtCellNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellNome.Name = "txtCellNome"
        Me.txtCellNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellNome.Style.Font.Name = "Tahoma"
        Me.txtCellNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellNome.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellNome.Value = "=Fields.Nome"
        '
        'txtCellHL_AC_D_1
        '
        Me.txtCellHL_AC_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AC_D_1.Name = "txtCellHL_AC_D_1"
        Me.txtCellHL_AC_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AC_D_1.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AC_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AC_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AC_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AC_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AC_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AC_D_1.Value = "=Fields.HL_AC_D_1"
        '
        'txtCellHL_AC_D_2
        '
        Me.txtCellHL_AC_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AC_D_2.Name = "txtCellHL_AC_D_2"
        Me.txtCellHL_AC_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AC_D_2.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AC_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AC_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AC_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AC_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AC_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AC_D_2.Value = "=Fields.HL_AC_D_2"
        '
        'txtCellHL_AC_N_1
        '
        Me.txtCellHL_AC_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AC_N_1.Name = "txtCellHL_AC_N_1"
        Me.txtCellHL_AC_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AC_N_1.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AC_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AC_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AC_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AC_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AC_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AC_N_1.Value = "=Fields.HL_AC_N_1"
        '
        'txtCellHL_AC_N_2
        '
        Me.txtCellHL_AC_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AC_N_2.Name = "txtCellHL_AC_N_2"
        Me.txtCellHL_AC_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AC_N_2.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AC_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AC_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AC_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AC_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AC_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AC_N_2.Value = "=Fields.HL_AC_N_2"
        '
        'txtCellHL_AA_D_1
        '
        Me.txtCellHL_AA_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AA_D_1.Name = "txtCellHL_AA_D_1"
        Me.txtCellHL_AA_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AA_D_1.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AA_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AA_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AA_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AA_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AA_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AA_D_1.Value = "=Fields.HL_AA_D_1"
        '
        'txtCellHL_AA_D_2
        '
        Me.txtCellHL_AA_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AA_D_2.Name = "txtCellHL_AA_D_2"
        Me.txtCellHL_AA_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AA_D_2.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AA_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AA_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AA_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AA_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AA_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AA_D_2.Value = "=Fields.HL_AA_D_2"
        '
        'txtCellHL_AA_N_1
        '
        Me.txtCellHL_AA_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AA_N_1.Name = "txtCellHL_AA_N_1"
        Me.txtCellHL_AA_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AA_N_1.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AA_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AA_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AA_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AA_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AA_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AA_N_1.Value = "=Fields.HL_AA_N_1"
        '
        'txtCellHL_AA_N_2
        '
        Me.txtCellHL_AA_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHL_AA_N_2.Name = "txtCellHL_AA_N_2"
        Me.txtCellHL_AA_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHL_AA_N_2.Style.Font.Name = "Tahoma"
        Me.txtCellHL_AA_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHL_AA_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHL_AA_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHL_AA_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHL_AA_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHL_AA_N_2.Value = "=Fields.HL_AA_N_2"
        '
        'txtCellHNL_AC_D_1
        '
        Me.txtCellHNL_AC_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AC_D_1.Name = "txtCellHNL_AC_D_1"
        Me.txtCellHNL_AC_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AC_D_1.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AC_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AC_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AC_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AC_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AC_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AC_D_1.Value = "=Fields.HNL_AC_D_1"
        '
        'txtCellHNL_AC_D_2
        '
        Me.txtCellHNL_AC_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AC_D_2.Name = "txtCellHNL_AC_D_2"
        Me.txtCellHNL_AC_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AC_D_2.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AC_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AC_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AC_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AC_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AC_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AC_D_2.Value = "=Fields.HNL_AC_D_2"
        '
        'txtCellHNL_AC_N_1
        '
        Me.txtCellHNL_AC_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AC_N_1.Name = "txtCellHNL_AC_N_1"
        Me.txtCellHNL_AC_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AC_N_1.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AC_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AC_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AC_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AC_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AC_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AC_N_1.Value = "=Fields.HNL_AC_N_1"
        '
        'txtCellHNL_AC_N_2
        '
        Me.txtCellHNL_AC_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AC_N_2.Name = "txtCellHNL_AC_N_2"
        Me.txtCellHNL_AC_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AC_N_2.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AC_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AC_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AC_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AC_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AC_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AC_N_2.Value = "=Fields.HNL_AC_N_2"
        '
        'txtCellHNL_AA_D_1
        '
        Me.txtCellHNL_AA_D_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AA_D_1.Name = "txtCellHNL_AA_D_1"
        Me.txtCellHNL_AA_D_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AA_D_1.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AA_D_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AA_D_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AA_D_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AA_D_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AA_D_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AA_D_1.Value = "=Fields.HNL_AA_D_1"
        '
        'txtCellHNL_AA_D_2
        '
        Me.txtCellHNL_AA_D_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AA_D_2.Name = "txtCellHNL_AA_D_2"
        Me.txtCellHNL_AA_D_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AA_D_2.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AA_D_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AA_D_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AA_D_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AA_D_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AA_D_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AA_D_2.Value = "=Fields.HNL_AA_D_2"
        '
        'txtCellHNL_AA_N_1
        '
        Me.txtCellHNL_AA_N_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AA_N_1.Name = "txtCellHNL_AA_N_1"
        Me.txtCellHNL_AA_N_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AA_N_1.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AA_N_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AA_N_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AA_N_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AA_N_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AA_N_1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AA_N_1.Value = "=Fields.HNL_AA_N_1"
        '
        'txtCellHNL_AA_N_2
        '
        Me.txtCellHNL_AA_N_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCellHNL_AA_N_2.Name = "txtCellHNL_AA_N_2"
        Me.txtCellHNL_AA_N_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtCellHNL_AA_N_2.Style.Font.Name = "Tahoma"
        Me.txtCellHNL_AA_N_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellHNL_AA_N_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellHNL_AA_N_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellHNL_AA_N_2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellHNL_AA_N_2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellHNL_AA_N_2.Value = "=Fields.HNL_AA_N_2"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Value = "TOTAL"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Value = "=Sum(Fields.HL_AC_D_1)"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Value = "=Sum(Fields.HL_AC_D_2)"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Value = "=Sum(Fields.HL_AC_N_1)"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Value = "=Sum(Fields.HL_AC_N_2)"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox6.Value = "=Sum(Fields.HL_AA_D_1)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Value = "=Sum(Fields.HL_AA_D_2)"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Value = "=Sum(Fields.HL_AA_N_1)"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Value = "=Sum(Fields.HL_AA_N_2)"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox10.Value = "=Sum(Fields.HNL_AC_D_1)"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Value = "=Sum(Fields.HNL_AC_D_2)"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Value = "=Sum(Fields.HNL_AC_N_1)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Value = "=Sum(Fields.HNL_AC_N_2)"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Value = "=Sum(Fields.HNL_AA_D_1)"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Value = "=Sum(Fields.HNL_AA_D_2)"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Value = "=Sum(Fields.HNL_AA_N_1)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Value = "=Sum(Fields.HNL_AA_N_2)"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.2R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LstDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.7R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.125R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.txtCellProcesso)
        Me.Table1.Body.SetCellContent(0, 1, Me.txtCellNome)
        Me.Table1.Body.SetCellContent(0, 2, Me.txtCellHL_AC_D_1)
        Me.Table1.Body.SetCellContent(0, 3, Me.txtCellHL_AC_D_2)
        Me.Table1.Body.SetCellContent(0, 4, Me.txtCellHL_AC_N_1)
        Me.Table1.Body.SetCellContent(0, 5, Me.txtCellHL_AC_N_2)
        Me.Table1.Body.SetCellContent(0, 6, Me.txtCellHL_AA_D_1)
        Me.Table1.Body.SetCellContent(0, 7, Me.txtCellHL_AA_D_2)
        Me.Table1.Body.SetCellContent(0, 8, Me.txtCellHL_AA_N_1)
        Me.Table1.Body.SetCellContent(0, 9, Me.txtCellHL_AA_N_2)
        Me.Table1.Body.SetCellContent(0, 10, Me.txtCellHNL_AC_D_1)
        Me.Table1.Body.SetCellContent(0, 11, Me.txtCellHNL_AC_D_2)
        Me.Table1.Body.SetCellContent(0, 12, Me.txtCellHNL_AC_N_1)
        Me.Table1.Body.SetCellContent(0, 13, Me.txtCellHNL_AC_N_2)
        Me.Table1.Body.SetCellContent(0, 14, Me.txtCellHNL_AA_D_1)
        Me.Table1.Body.SetCellContent(0, 15, Me.txtCellHNL_AA_D_2)
        Me.Table1.Body.SetCellContent(0, 16, Me.txtCellHNL_AA_N_1)
        Me.Table1.Body.SetCellContent(0, 17, Me.txtCellHNL_AA_N_2)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox1, 1, 2)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox2)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox3)
        Me.Table1.Body.SetCellContent(1, 4, Me.TextBox4)
        Me.Table1.Body.SetCellContent(1, 5, Me.TextBox5)
        Me.Table1.Body.SetCellContent(1, 6, Me.TextBox6)
        Me.Table1.Body.SetCellContent(1, 7, Me.TextBox7)
        Me.Table1.Body.SetCellContent(1, 8, Me.TextBox8)
        Me.Table1.Body.SetCellContent(1, 9, Me.TextBox9)
        Me.Table1.Body.SetCellContent(1, 10, Me.TextBox10)
        Me.Table1.Body.SetCellContent(1, 11, Me.TextBox11)
        Me.Table1.Body.SetCellContent(1, 12, Me.TextBox12)
        Me.Table1.Body.SetCellContent(1, 13, Me.TextBox13)
        Me.Table1.Body.SetCellContent(1, 14, Me.TextBox14)
        Me.Table1.Body.SetCellContent(1, 15, Me.TextBox15)
        Me.Table1.Body.SetCellContent(1, 16, Me.TextBox16)
        Me.Table1.Body.SetCellContent(1, 17, Me.TextBox17)
        tgProcesso.Name = "tgProcesso"
        tgProcesso.ReportItem = Me.txtHdrProcesso
        Me.Table1.ColumnGroups.Add(tgProcesso)
        tgNome.Name = "tgNome"
        tgNome.ReportItem = Me.txtHdrNome
        Me.Table1.ColumnGroups.Add(tgNome)
        tgHL.Name = "tgHL"
        tgHL.ReportItem = Me.txtHdrHL
        tgHL_AC.Name = "tgHL_AC"
        tgHL_AC.ReportItem = Me.txtHdrHL_AC
        tgHL_AC_D.Name = "tgHL_AC_D"
        tgHL_AC_D.ReportItem = Me.txtHdrHL_AC_D
        tgHL_AC_D_1.Name = "tgHL_AC_D_1"
        tgHL_AC_D_1.ReportItem = Me.txtHdrHL_AC_D_1
        tgHL_AC_D.ChildGroups.Add(tgHL_AC_D_1)
        tgHL_AC_D_2.Name = "tgHL_AC_D_2"
        tgHL_AC_D_2.ReportItem = Me.txtHdrHL_AC_D_2
        tgHL_AC_D.ChildGroups.Add(tgHL_AC_D_2)
        tgHL_AC.ChildGroups.Add(tgHL_AC_D)
        tgHL_AC_N.Name = "tgHL_AC_N"
        tgHL_AC_N.ReportItem = Me.txtHdrHL_AC_N
        tgHL_AC_N_1.Name = "tgHL_AC_N_1"
        tgHL_AC_N_1.ReportItem = Me.txtHdrHL_AC_N_1
        tgHL_AC_N.ChildGroups.Add(tgHL_AC_N_1)
        tgHL_AC_N_2.Name = "tgHL_AC_N_2"
        tgHL_AC_N_2.ReportItem = Me.txtHdrHL_AC_N_2
        tgHL_AC_N.ChildGroups.Add(tgHL_AC_N_2)
        tgHL_AC.ChildGroups.Add(tgHL_AC_N)
        tgHL.ChildGroups.Add(tgHL_AC)
        tgHL_AA.Name = "tgHL_AA"
        tgHL_AA.ReportItem = Me.txtHdrHL_AA
        tgHL_AA_D.Name = "tgHL_AA_D"
        tgHL_AA_D.ReportItem = Me.txtHdrHL_AA_D
        tgHL_AA_D_1.Name = "tgHL_AA_D_1"
        tgHL_AA_D_1.ReportItem = Me.txtHdrHL_AA_D_1
        tgHL_AA_D.ChildGroups.Add(tgHL_AA_D_1)
        tgHL_AA_D_2.Name = "tgHL_AA_D_2"
        tgHL_AA_D_2.ReportItem = Me.txtHdrHL_AA_D_2
        tgHL_AA_D.ChildGroups.Add(tgHL_AA_D_2)
        tgHL_AA.ChildGroups.Add(tgHL_AA_D)
        tgHL_AA_N.Name = "tgHL_AA_N"
        tgHL_AA_N.ReportItem = Me.txtHdrHL_AA_N
        tgHL_AA_N_1.Name = "tgHL_AA_N_1"
        tgHL_AA_N_1.ReportItem = Me.txtHdrHL_AA_N_1
        tgHL_AA_N.ChildGroups.Add(tgHL_AA_N_1)
        tgHL_AA_N_2.Name = "tgHL_AA_N_2"
        tgHL_AA_N_2.ReportItem = Me.txtHdrHL_AA_N_2
        tgHL_AA_N.ChildGroups.Add(tgHL_AA_N_2)
        tgHL_AA.ChildGroups.Add(tgHL_AA_N)
        tgHL.ChildGroups.Add(tgHL_AA)
        Me.Table1.ColumnGroups.Add(tgHL)
        tgHNL.Name = "tgHNL"
        tgHNL.ReportItem = Me.txtHdrHNL
        tgHNL_AC.Name = "tgHNL_AC"
        tgHNL_AC.ReportItem = Me.txtHdrHNL_AC
        tgHNL_AC_D.Name = "tgHNL_AC_D"
        tgHNL_AC_D.ReportItem = Me.txtHdrHNL_AC_D
        tgHNL_AC_D_1.Name = "tgHNL_AC_D_1"
        tgHNL_AC_D_1.ReportItem = Me.txtHdrHNL_AC_D_1
        tgHNL_AC_D.ChildGroups.Add(tgHNL_AC_D_1)
        tgHNL_AC_D_2.Name = "tgHNL_AC_D_2"
        tgHNL_AC_D_2.ReportItem = Me.txtHdrHNL_AC_D_2
        tgHNL_AC_D.ChildGroups.Add(tgHNL_AC_D_2)
        tgHNL_AC.ChildGroups.Add(tgHNL_AC_D)
        tgHNL_AC_N.Name = "tgHNL_AC_N"
        tgHNL_AC_N.ReportItem = Me.txtHdrHNL_AC_N
        tgHNL_AC_N_1.Name = "tgHNL_AC_N_1"
        tgHNL_AC_N_1.ReportItem = Me.txtHdrHNL_AC_N_1
        tgHNL_AC_N.ChildGroups.Add(tgHNL_AC_N_1)
        tgHNL_AC_N_2.Name = "tgHNL_AC_N_2"
        tgHNL_AC_N_2.ReportItem = Me.txtHdrHNL_AC_N_2
        tgHNL_AC_N.ChildGroups.Add(tgHNL_AC_N_2)
        tgHNL_AC.ChildGroups.Add(tgHNL_AC_N)
        tgHNL.ChildGroups.Add(tgHNL_AC)
        tgHNL_AA.Name = "tgHNL_AA"
        tgHNL_AA.ReportItem = Me.txtHdrHNL_AA
        tgHNL_AA_D.Name = "tgHNL_AA_D"
        tgHNL_AA_D.ReportItem = Me.txtHdrHNL_AA_D
        tgHNL_AA_D_1.Name = "tgHNL_AA_D_1"
        tgHNL_AA_D_1.ReportItem = Me.txtHdrHNL_AA_D_1
        tgHNL_AA_D.ChildGroups.Add(tgHNL_AA_D_1)
        tgHNL_AA_D_2.Name = "tgHNL_AA_D_2"
        tgHNL_AA_D_2.ReportItem = Me.txtHdrHNL_AA_D_2
        tgHNL_AA_D.ChildGroups.Add(tgHNL_AA_D_2)
        tgHNL_AA.ChildGroups.Add(tgHNL_AA_D)
        tgHNL_AA_N.Name = "tgHNL_AA_N"
        tgHNL_AA_N.ReportItem = Me.txtHdrHNL_AA_N
        tgHNL_AA_N_1.Name = "tgHNL_AA_N_1"
        tgHNL_AA_N_1.ReportItem = Me.txtHdrHNL_AA_N_1
        tgHNL_AA_N.ChildGroups.Add(tgHNL_AA_N_1)
        tgHNL_AA_N_2.Name = "tgHNL_AA_N_2"
        tgHNL_AA_N_2.ReportItem = Me.txtHdrHNL_AA_N_2
        tgHNL_AA_N.ChildGroups.Add(tgHNL_AA_N_2)
        tgHNL_AA.ChildGroups.Add(tgHNL_AA_N)
        tgHNL.ChildGroups.Add(tgHNL_AA)
        Me.Table1.ColumnGroups.Add(tgHNL)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCellProcesso, Me.txtCellNome, Me.txtCellHL_AC_D_1, Me.txtCellHL_AC_D_2, Me.txtCellHL_AC_N_1, Me.txtCellHL_AC_N_2, Me.txtCellHL_AA_D_1, Me.txtCellHL_AA_D_2, Me.txtCellHL_AA_N_1, Me.txtCellHL_AA_N_2, Me.txtCellHNL_AC_D_1, Me.txtCellHNL_AC_D_2, Me.txtCellHNL_AC_N_1, Me.txtCellHNL_AC_N_2, Me.txtCellHNL_AA_D_1, Me.txtCellHNL_AA_D_2, Me.txtCellHNL_AA_N_1, Me.txtCellHNL_AA_N_2, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.txtHdrProcesso, Me.txtHdrNome, Me.txtHdrHL, Me.txtHdrHL_AC, Me.txtHdrHL_AC_D, Me.txtHdrHL_AC_D_1, Me.txtHdrHL_AC_D_2, Me.txtHdrHL_AC_N, Me.txtHdrHL_AC_N_1, Me.txtHdrHL_AC_N_2, Me.txtHdrHL_AA, Me.txtHdrHL_AA_D, Me.txtHdrHL_AA_D_1, Me.txtHdrHL_AA_D_2, Me.txtHdrHL_AA_N, Me.txtHdrHL_AA_N_1, Me.txtHdrHL_AA_N_2, Me.txtHdrHNL, Me.txtHdrHNL_AC, Me.txtHdrHNL_AC_D, Me.txtHdrHNL_AC_D_1, Me.txtHdrHNL_AC_D_2, Me.txtHdrHNL_AC_N, Me.txtHdrHNL_AC_N_1, Me.txtHdrHNL_AC_N_2, Me.txtHdrHNL_AA, Me.txtHdrHNL_AA_D, Me.txtHdrHNL_AA_D_1, Me.txtHdrHNL_AA_D_2, Me.txtHdrHNL_AA_N, Me.txtHdrHNL_AA_N_1, Me.txtHdrHNL_AA_N_2})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        totalTableGroup.Name = "totalTableGroup"
        Me.Table1.RowGroups.Add(totalTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresso, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtTelfEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtImpresso
        '
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtImpresso.Style.Font.Name = "Tahoma"
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = "= Fields.DataImpresso"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtIDRelatorio.Style.Font.Name = "Tahoma"
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtMoradaEscola.Style.Font.Name = "Tahoma"
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = "= Fields.MoradaEscola"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtEmailEscola.Style.Font.Name = "Tahoma"
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = "Email: {Fields.EmailEscola}"
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTelfEscola.Style.Font.Name = "Tahoma"
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = "Telf: {Fields.TelefoneEscola}"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(HorasExtraordinarias.Dados)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'HorasExtraordinarias
        '
        Me.DataSource = Me.ObjectDataSource1
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "HorasExtraordinarias"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoMes As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrProcesso As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrNome As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AC As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AA As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AC As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AA As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AC_D As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AC_N As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AA_D As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AA_N As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AC_D As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AC_N As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AA_D As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AA_N As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AC_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AC_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AC_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AC_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AA_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AA_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AA_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHL_AA_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AC_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AC_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AC_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AC_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AA_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AA_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AA_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtHdrHNL_AA_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellProcesso As Telerik.Reporting.TextBox
    Friend WithEvents txtCellNome As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AC_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AC_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AC_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AC_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AA_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AA_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AA_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHL_AA_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AC_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AC_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AC_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AC_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AA_D_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AA_D_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AA_N_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCellHNL_AA_N_2 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
End Class
