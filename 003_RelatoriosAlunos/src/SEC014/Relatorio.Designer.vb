Namespace Relatorios.Alunos.SEC014
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtD55 = New Telerik.Reporting.TextBox()
        Me.txtD66 = New Telerik.Reporting.TextBox()
        Me.txtD88 = New Telerik.Reporting.TextBox()
        Me.txtD77 = New Telerik.Reporting.TextBox()
        Me.txtD33 = New Telerik.Reporting.TextBox()
        Me.txtD44 = New Telerik.Reporting.TextBox()
        Me.txtD22 = New Telerik.Reporting.TextBox()
        Me.txtD11 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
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
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtAnoNomeTurma = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtD1 = New Telerik.Reporting.TextBox()
        Me.txtD2 = New Telerik.Reporting.TextBox()
        Me.txtD4 = New Telerik.Reporting.TextBox()
        Me.txtD3 = New Telerik.Reporting.TextBox()
        Me.txtD7 = New Telerik.Reporting.TextBox()
        Me.txtD8 = New Telerik.Reporting.TextBox()
        Me.txtD6 = New Telerik.Reporting.TextBox()
        Me.txtD5 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8687497377395630R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtD55, Me.txtD66, Me.txtD88, Me.txtD77, Me.txtD33, Me.txtD44, Me.txtD22, Me.txtD11, Me.TextBox32, Me.TextBox33})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        Me.pageHeaderSection1.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtD55
        '
        Me.txtD55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD55.Name = "txtD55"
        Me.txtD55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5873016119003296R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD55.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD55.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD55.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD55.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD55.Style.Color = System.Drawing.Color.Navy
        Me.txtD55.Style.Font.Bold = False
        Me.txtD55.Style.Font.Name = "Arial"
        Me.txtD55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD55.Value = ""
        '
        'txtD66
        '
        Me.txtD66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.287501335144043R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD66.Name = "txtD66"
        Me.txtD66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5872994661331177R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD66.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD66.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD66.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD66.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD66.Style.Color = System.Drawing.Color.Navy
        Me.txtD66.Style.Font.Bold = False
        Me.txtD66.Style.Font.Name = "Arial"
        Me.txtD66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD66.Value = ""
        '
        'txtD88
        '
        Me.txtD88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.462499618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD88.Name = "txtD88"
        Me.txtD88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5199434757232666R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD88.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD88.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD88.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD88.Style.Color = System.Drawing.Color.Navy
        Me.txtD88.Style.Font.Bold = False
        Me.txtD88.Style.Font.Name = "Arial"
        Me.txtD88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD88.Value = ""
        '
        'txtD77
        '
        Me.txtD77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.875R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD77.Name = "txtD77"
        Me.txtD77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5873005390167236R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD77.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD77.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD77.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD77.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD77.Style.Color = System.Drawing.Color.Navy
        Me.txtD77.Style.Font.Bold = False
        Me.txtD77.Style.Font.Name = "Arial"
        Me.txtD77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD77.Value = ""
        '
        'txtD33
        '
        Me.txtD33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5397968292236328R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD33.Name = "txtD33"
        Me.txtD33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5700007677078247R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD33.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD33.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD33.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD33.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD33.Style.Color = System.Drawing.Color.Navy
        Me.txtD33.Style.Font.Bold = False
        Me.txtD33.Style.Font.Name = "Arial"
        Me.txtD33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD33.Value = ""
        '
        'txtD44
        '
        Me.txtD44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.110000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD44.Name = "txtD44"
        Me.txtD44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5899995565414429R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD44.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD44.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD44.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD44.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD44.Style.Color = System.Drawing.Color.Navy
        Me.txtD44.Style.Font.Bold = False
        Me.txtD44.Style.Font.Name = "Arial"
        Me.txtD44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD44.Value = ""
        '
        'txtD22
        '
        Me.txtD22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9625000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD22.Name = "txtD22"
        Me.txtD22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5374995470046997R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD22.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD22.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD22.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD22.Style.Color = System.Drawing.Color.Navy
        Me.txtD22.Style.Font.Bold = False
        Me.txtD22.Style.Font.Name = "Arial"
        Me.txtD22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD22.Value = ""
        '
        'txtD11
        '
        Me.txtD11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.txtD11.Name = "txtD11"
        Me.txtD11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5997997522354126R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD11.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD11.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD11.Style.Color = System.Drawing.Color.Navy
        Me.txtD11.Style.Font.Bold = False
        Me.txtD11.Style.Font.Name = "Arial"
        Me.txtD11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtD11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD11.Value = ""
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7737500667572021R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5760493278503418R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox32.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Bold = False
        Me.TextBox32.Style.Font.Name = "Arial"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "NOME"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3687497675418854R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7596999406814575R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox33.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Name = "Arial"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Nº PROC."
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3000004291534424R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.1999998688697815R))
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.DarkGray
        Me.TextBox36.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = " "
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.3895839750766754R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6914587020874023R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.49999967217445372R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24})
        Me.detail.Name = "detail"
        '
        'TextBox15
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.LightGray
        FormattingRule1.Style.BorderColor.Left = System.Drawing.Color.White
        FormattingRule1.Style.BorderColor.Right = System.Drawing.Color.White
        FormattingRule1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5873016119003296R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "Arial"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.Disc_5"
        '
        'TextBox16
        '
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.2875022888183594R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5872994661331177R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.Disc_6"
        '
        'TextBox17
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.LightGray
        FormattingRule2.Style.BorderColor.Left = System.Drawing.Color.White
        FormattingRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.462499618530273R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5228211879730225R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Name = "Arial"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.Disc_8"
        '
        'TextBox18
        '
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.875001907348633R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5873016119003296R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Name = "Arial"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.Disc_7"
        '
        'TextBox19
        '
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5299997329711914R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5797988176345825R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Name = "Arial"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= Fields.Disc_3"
        '
        'TextBox20
        '
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.109999656677246R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5900006294250488R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Name = "Arial"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.Disc_4"
        '
        'TextBox21
        '
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5797990560531616R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Name = "Arial"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.Disc_2"
        '
        'TextBox22
        '
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5997997522354126R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Name = "Arial"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.Disc_1"
        '
        'TextBox23
        '
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.760000228881836R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5897994041442871R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Name = "Arial"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= Fields.Nome"
        '
        'TextBox24
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule3.Style.BackgroundColor = System.Drawing.Color.LightGray
        FormattingRule3.Style.BorderColor.Left = System.Drawing.Color.Silver
        FormattingRule3.Style.BorderColor.Right = System.Drawing.Color.White
        FormattingRule3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        FormattingRule3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(-2.7125079782308603E-07R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7598000764846802R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Name = "Arial"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.NProcesso"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5000004768371582R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtImpresso, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0427081584930420R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.987465858459473R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtImpresso
        '
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(1.0260421037673950R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Bold = False
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.673541069030762R), Telerik.Reporting.Drawing.Unit.Cm(1.0260421037673950R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3006296157836914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0337486267089844R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9486939907073975R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0337486267089844R), Telerik.Reporting.Drawing.Unit.Cm(0.5497919917106628R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9515719413757324R), Telerik.Reporting.Drawing.Unit.Cm(0.3735418915748596R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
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
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.0R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox2, Me.txtAnoNomeTurma, Me.TextBox4, Me.TextBox5, Me.txtD1, Me.txtD2, Me.txtD4, Me.txtD3, Me.txtD7, Me.txtD8, Me.txtD6, Me.txtD5, Me.pbLogoCentral, Me.TextBox36, Me.txtNomeEscola})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4002001285552979R), Telerik.Reporting.Drawing.Unit.Cm(3.6583333015441895R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.599600791931152R), Telerik.Reporting.Drawing.Unit.Cm(0.5591668486595154R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "RELAÇÃO DE AVERBAMENTOS POR DISCIPLINAS TERMINAIS"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.6583333015441895R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5591668486595154R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Ensino Secundário"
        '
        'txtAnoNomeTurma
        '
        Me.txtAnoNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.5027084350585938R))
        Me.txtAnoNomeTurma.Name = "txtAnoNomeTurma"
        Me.txtAnoNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4998998641967773R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtAnoNomeTurma.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtAnoNomeTurma.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAnoNomeTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoNomeTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoNomeTurma.Style.Font.Bold = False
        Me.txtAnoNomeTurma.Style.Font.Name = "Arial"
        Me.txtAnoNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoNomeTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoNomeTurma.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010009785182774067R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7596999406814575R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Name = "Arial"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Nº PROC."
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5897994041442871R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Name = "Arial"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "NOME"
        '
        'txtD1
        '
        Me.txtD1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD1.Name = "txtD1"
        Me.txtD1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5997997522354126R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD1.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD1.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD1.Style.Color = System.Drawing.Color.Navy
        Me.txtD1.Style.Font.Bold = False
        Me.txtD1.Style.Font.Name = "Arial"
        Me.txtD1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD1.Value = ""
        '
        'txtD2
        '
        Me.txtD2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD2.Name = "txtD2"
        Me.txtD2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5499998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD2.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD2.Style.Color = System.Drawing.Color.Navy
        Me.txtD2.Style.Font.Bold = False
        Me.txtD2.Style.Font.Name = "Arial"
        Me.txtD2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD2.Value = ""
        '
        'txtD4
        '
        Me.txtD4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.109999656677246R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD4.Name = "txtD4"
        Me.txtD4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5899995565414429R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD4.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD4.Style.Color = System.Drawing.Color.Navy
        Me.txtD4.Style.Font.Bold = False
        Me.txtD4.Style.Font.Name = "Arial"
        Me.txtD4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD4.Value = ""
        '
        'txtD3
        '
        Me.txtD3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5299997329711914R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD3.Name = "txtD3"
        Me.txtD3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5700007677078247R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD3.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD3.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD3.Style.Color = System.Drawing.Color.Navy
        Me.txtD3.Style.Font.Bold = False
        Me.txtD3.Style.Font.Name = "Arial"
        Me.txtD3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD3.Value = ""
        '
        'txtD7
        '
        Me.txtD7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.875000953674316R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD7.Name = "txtD7"
        Me.txtD7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5873005390167236R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD7.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD7.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD7.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD7.Style.Color = System.Drawing.Color.Navy
        Me.txtD7.Style.Font.Bold = False
        Me.txtD7.Style.Font.Name = "Arial"
        Me.txtD7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD7.Value = ""
        '
        'txtD8
        '
        Me.txtD8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.462499618530273R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD8.Name = "txtD8"
        Me.txtD8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5199434757232666R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD8.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD8.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD8.Style.Color = System.Drawing.Color.Navy
        Me.txtD8.Style.Font.Bold = False
        Me.txtD8.Style.Font.Name = "Arial"
        Me.txtD8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD8.Value = ""
        '
        'txtD6
        '
        Me.txtD6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.287501335144043R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD6.Name = "txtD6"
        Me.txtD6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5872994661331177R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD6.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD6.Style.Color = System.Drawing.Color.Navy
        Me.txtD6.Style.Font.Bold = False
        Me.txtD6.Style.Font.Name = "Arial"
        Me.txtD6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD6.Value = ""
        '
        'txtD5
        '
        Me.txtD5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(5.5000004768371582R))
        Me.txtD5.Name = "txtD5"
        Me.txtD5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5873016119003296R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtD5.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.txtD5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtD5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtD5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtD5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtD5.Style.Color = System.Drawing.Color.Navy
        Me.txtD5.Style.Font.Bold = False
        Me.txtD5.Style.Font.Name = "Arial"
        Me.txtD5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtD5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtD5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtD5.Value = ""
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioSEC014"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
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
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoNomeTurma As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtD1 As Telerik.Reporting.TextBox
    Friend WithEvents txtD2 As Telerik.Reporting.TextBox
    Friend WithEvents txtD4 As Telerik.Reporting.TextBox
    Friend WithEvents txtD3 As Telerik.Reporting.TextBox
    Friend WithEvents txtD7 As Telerik.Reporting.TextBox
    Friend WithEvents txtD8 As Telerik.Reporting.TextBox
    Friend WithEvents txtD6 As Telerik.Reporting.TextBox
    Friend WithEvents txtD5 As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtD55 As Telerik.Reporting.TextBox
    Friend WithEvents txtD66 As Telerik.Reporting.TextBox
    Friend WithEvents txtD88 As Telerik.Reporting.TextBox
    Friend WithEvents txtD77 As Telerik.Reporting.TextBox
    Friend WithEvents txtD33 As Telerik.Reporting.TextBox
    Friend WithEvents txtD44 As Telerik.Reporting.TextBox
    Friend WithEvents txtD22 As Telerik.Reporting.TextBox
    Friend WithEvents txtD11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
End Class
End Namespace
