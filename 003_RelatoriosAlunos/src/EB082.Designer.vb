Namespace Relatorios.Alunos
Partial Class EB082
    Inherits Telerik.Reporting.Report
    
    #Region "Component Designer generated code"
	
	Private Sub InitializeComponent()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtDocente = New Telerik.Reporting.TextBox()
        Me.txtGrupo = New Telerik.Reporting.TextBox()
        Me.txtDisciplina = New Telerik.Reporting.TextBox()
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
        Me.txtDataInicioFim = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.pbLogoCentral})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6187500953674316R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4864585399627686R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4233333170413971R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000994801521301R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25})
        Me.detail.Name = "detail"
        '
        'TextBox17
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule5.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999988675117493R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.NumProcesso"
        '
        'TextBox18
        '
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.FP"
        '
        'TextBox19
        '
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= Fields.FD"
        '
        'TextBox20
        '
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.FM"
        '
        'TextBox21
        '
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.FJ"
        '
        'TextBox22
        '
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8998000621795654R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.FI"
        '
        'TextBox23
        '
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899800181388855R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= Fields.DataEntrada"
        '
        'TextBox24
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9, formattingRule5})
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.499599456787109R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.Nome"
        '
        'TextBox25
        '
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(9.931564272847027E-05R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.NumMatricula"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.TextBox53, Me.TextBox164})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.000201225280762R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9983408451080322R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.000201225280762R), Telerik.Reporting.Drawing.Unit.Cm(0.2200000137090683R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9983415603637695R), Telerik.Reporting.Drawing.Unit.Cm(0.40374943614006042R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.531658172607422R), Telerik.Reporting.Drawing.Unit.Cm(1.2027075290679932R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.466883659362793R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2200000137090683R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40374922752380371R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.21999999880790711R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.87999868392944336R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox53
        '
        Me.TextBox53.Format = "{0:d}"
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2027075290679932R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox53.Style.Color = System.Drawing.Color.Gray
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.2027075290679932R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB082.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0999002456665039R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox5, Me.txtDocente, Me.txtGrupo, Me.txtDisciplina, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.txtDataInicioFim})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5232631983840292E-08R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.61520910263061523R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "MAPA DE FALTAS AULAS DE APOIO"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.79999989271163941R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.50364065170288086R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.White
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Docente"
        '
        'txtDocente
        '
        Me.txtDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.79999989271163941R))
        Me.txtDocente.Name = "txtDocente"
        Me.txtDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5035420060157776R))
        Me.txtDocente.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDocente.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDocente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDocente.Style.Color = System.Drawing.Color.Black
        Me.txtDocente.Style.Font.Bold = False
        Me.txtDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDocente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDocente.Value = ""
        '
        'txtGrupo
        '
        Me.txtGrupo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.8000984191894531R))
        Me.txtGrupo.Name = "txtGrupo"
        Me.txtGrupo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699900150299072R), Telerik.Reporting.Drawing.Unit.Cm(0.50354200601577759R))
        Me.txtGrupo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtGrupo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtGrupo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGrupo.Style.Color = System.Drawing.Color.Navy
        Me.txtGrupo.Style.Font.Bold = False
        Me.txtGrupo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGrupo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtGrupo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtGrupo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGrupo.Value = ""
        '
        'txtDisciplina
        '
        Me.txtDisciplina.CanShrink = False
        Me.txtDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.5035414695739746R))
        Me.txtDisciplina.Name = "txtDisciplina"
        Me.txtDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5035420060157776R))
        Me.txtDisciplina.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisciplina.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisciplina.Style.Color = System.Drawing.Color.Black
        Me.txtDisciplina.Style.Font.Bold = False
        Me.txtDisciplina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisciplina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtDisciplina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.CanShrink = False
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5035414695739746R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1860413551330566R), Telerik.Reporting.Drawing.Unit.Cm(0.50364065170288086R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Disciplina"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.299999713897705R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Nº Matric."
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(2.3000006675720215R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.499599456787109R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "NOME"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(2.299898862838745R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899800181388855R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrada"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(2.299898862838745R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8998000621795654R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Faltas Injustificadas"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(2.299898862838745R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997983932495117R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Faltas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Justificadas"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(2.299898862838745R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Faltas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Material"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(2.299898862838745R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Faltas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disciplinares"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(2.299898862838745R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Faltas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pontualidade"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(2.299898862838745R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999988675117493R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Nº Proc."
        '
        'txtDataInicioFim
        '
        Me.txtDataInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.3038407564163208R))
        Me.txtDataInicioFim.Name = "txtDataInicioFim"
        Me.txtDataInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.70324271917343139R))
        Me.txtDataInicioFim.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDataInicioFim.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDataInicioFim.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDataInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtDataInicioFim.Style.Font.Bold = False
        Me.txtDataInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataInicioFim.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtDataInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataInicioFim.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'RelatorioEB082
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB082"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

    #End Region

	Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
	Friend WithEvents detail As Telerik.Reporting.DetailSection
	Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
	Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
	Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
	Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
	Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
	Friend WithEvents Shape2 As Telerik.Reporting.Shape
	Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtDocente As Telerik.Reporting.TextBox
    Private WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Private WithEvents txtGrupo As Telerik.Reporting.TextBox
    Private WithEvents txtDataInicioFim As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
End Class
End Namespace
