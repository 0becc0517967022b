Namespace Relatorios.Alunos.SEC005
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtTexto = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtDataMediaConclusao = New Telerik.Reporting.TextBox()
        Me.txtMediaAcesso = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.Panel()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.txtCargoDrc = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.txtDataDiploma = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtCargoServicosAdm = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.pbLogoCentral, Me.txtNomeEscola})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3085415363311768R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.DarkGray
        Me.TextBox36.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = " "
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox7, Me.TextBox9})
        Me.detail.Name = "detail"
        '
        'TextBox6
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.StopIfTrue = True
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.234582901000977R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.739798545837402R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.CF"
        '
        'TextBox7
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.874374389648438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.360008716583252R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Formacao"
        '
        'TextBox9
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.874174118041992R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Disciplina"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5001968145370483R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtImpresso, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.000200033187866R), Telerik.Reporting.Drawing.Unit.Cm(0.09999820590019226R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.017579078674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.09999820590019226R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtImpresso
        '
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8937482237815857R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.79979944229126R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Bold = False
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtImpresso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.673541069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.999581515789032R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.300629615783691R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.04015350341797R), Telerik.Reporting.Drawing.Unit.Cm(0.09999820590019226R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9598453044891357R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.007291793823242R), Telerik.Reporting.Drawing.Unit.Cm(0.5762481689453125R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9515719413757324R), Telerik.Reporting.Drawing.Unit.Cm(0.3735418915748596R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.599999904632568R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.txtTexto, Me.TextBox8, Me.TextBox4, Me.TextBox5})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "TERMOS"
        '
        'txtTexto
        '
        Me.txtTexto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R), Telerik.Reporting.Drawing.Unit.Cm(1.399999737739563R))
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.txtTexto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTexto.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtTexto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTexto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTexto.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.700000286102295R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.87969970703125R), Telerik.Reporting.Drawing.Unit.Cm(0.7999997735023499R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "DISCIPLINA"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.880000114440918R), Telerik.Reporting.Drawing.Unit.Cm(4.69999885559082R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3543834686279297R), Telerik.Reporting.Drawing.Unit.Cm(0.7999997735023499R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "FORMAÇÃO"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.23458480834961R), Telerik.Reporting.Drawing.Unit.Cm(4.700000286102295R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.765213489532471R), Telerik.Reporting.Drawing.Unit.Cm(0.7999997735023499R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "CLASSIFICAÇÃO FINAL DA DISCIPLINA"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(11.099802017211914R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.txtDataMediaConclusao, Me.txtMediaAcesso, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16})
        Me.ReportFooterSection1.KeepTogether = False
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.974380493164062R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox10.Value = "Conforme termos de ___ a ___ (folhas ___)."
        '
        'txtDataMediaConclusao
        '
        Me.txtDataMediaConclusao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.txtDataMediaConclusao.Name = "txtDataMediaConclusao"
        Me.txtDataMediaConclusao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.974380493164062R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.txtDataMediaConclusao.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDataMediaConclusao.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtDataMediaConclusao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtDataMediaConclusao.Style.Color = System.Drawing.Color.Black
        Me.txtDataMediaConclusao.Style.Font.Bold = False
        Me.txtDataMediaConclusao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDataMediaConclusao.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDataMediaConclusao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDataMediaConclusao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDataMediaConclusao.Value = ""
        '
        'txtMediaAcesso
        '
        Me.txtMediaAcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4999990463256836R))
        Me.txtMediaAcesso.Name = "txtMediaAcesso"
        Me.txtMediaAcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.974380493164062R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtMediaAcesso.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMediaAcesso.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMediaAcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtMediaAcesso.Style.Color = System.Drawing.Color.Black
        Me.txtMediaAcesso.Style.Font.Bold = False
        Me.txtMediaAcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMediaAcesso.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtMediaAcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMediaAcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMediaAcesso.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.974380493164062R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox13.Style.Color = System.Drawing.Color.Gray
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox13.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox13.Value = "Observações:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.399999618530273R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.974380493164062R), Telerik.Reporting.Drawing.Unit.Cm(0.7997991442680359R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox14.Style.Color = System.Drawing.Color.Gray
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox14.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox14.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.199998378753662R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.974380493164062R), Telerik.Reporting.Drawing.Unit.Cm(0.8000010251998901R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox15.Style.Color = System.Drawing.Color.Gray
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox15.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox15.Value = ""
        '
        'TextBox16
        '
        Me.TextBox16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.txtCargoDrc, Me.TextBox21, Me.TextBox20, Me.txtDataDiploma, Me.TextBox18, Me.txtCargoServicosAdm})
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.899999618530273R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.974380493164062R), Telerik.Reporting.Drawing.Unit.Cm(3.999999523162842R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Gray
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox16.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.38729190826416R), Telerik.Reporting.Drawing.Unit.Cm(2.6458332538604736R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5002007484436035R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Value = "Registo"
        '
        'txtCargoDrc
        '
        Me.txtCargoDrc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.377082824707031R), Telerik.Reporting.Drawing.Unit.Cm(0.8466666340827942R))
        Me.txtCargoDrc.Name = "txtCargoDrc"
        Me.txtCargoDrc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtCargoDrc.Style.Color = System.Drawing.Color.Black
        Me.txtCargoDrc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCargoDrc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDrc.Value = ""
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.377082824707031R), Telerik.Reporting.Drawing.Unit.Cm(1.7197916507720947R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Value = " "
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.895416259765625R), Telerik.Reporting.Drawing.Unit.Cm(2.6458332538604736R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.099798202514648R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Value = " "
        '
        'txtDataDiploma
        '
        Me.txtDataDiploma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9789583086967468R), Telerik.Reporting.Drawing.Unit.Cm(2.6458332538604736R))
        Me.txtDataDiploma.Name = "txtDataDiploma"
        Me.txtDataDiploma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtDataDiploma.Style.Color = System.Drawing.Color.Black
        Me.txtDataDiploma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDataDiploma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataDiploma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataDiploma.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9789583086967468R), Telerik.Reporting.Drawing.Unit.Cm(1.7462499141693115R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Value = " "
        '
        'txtCargoServicosAdm
        '
        Me.txtCargoServicosAdm.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9789583086967468R), Telerik.Reporting.Drawing.Unit.Cm(0.8466666340827942R))
        Me.txtCargoServicosAdm.Name = "txtCargoServicosAdm"
        Me.txtCargoServicosAdm.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtCargoServicosAdm.Style.Color = System.Drawing.Color.Black
        Me.txtCargoServicosAdm.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCargoServicosAdm.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoServicosAdm.Value = ""
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioSEC005"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtTexto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtDataMediaConclusao As Telerik.Reporting.TextBox
    Friend WithEvents txtMediaAcesso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.Panel
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents txtCargoDrc As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents txtDataDiploma As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents txtCargoServicosAdm As Telerik.Reporting.TextBox
End Class
End Namespace
