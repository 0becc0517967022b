Namespace Relatorios.Alunos
Partial Class S016F
    Inherits Telerik.Reporting.Report


    'Required by the Telerik Reporting Designer
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim formattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRuleA1 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRuleA2 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRuleA3 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRuleA4 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRuleA5 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim groupDisciplina As New Telerik.Reporting.Group()
        Dim groupDominio As New Telerik.Reporting.Group()
        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        Dim StyleRule1 As New Telerik.Reporting.Drawing.StyleRule()
        Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.txtMomento = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.txtDocente = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.txtAlineas = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.txtImpressos = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtAno = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ParametroAvaliacao1
        '
        Me.ParametroAvaliacao1.Name = "RelatorioParametroAvaliacao"
        '
        'GroupFooterSection1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.SD1", Telerik.Reporting.FilterOperator.Like, "Standard"))
        formattingRule1.Style.Visible = False
        Me.GroupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.956041336059571R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<span style=""font-size: 9pt""><span style=""font-size: 9pt; color: #000080"">Síntes" &
    "e Descritiva:</span> {Fields.Data.SD1}</span>"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.827100157737732R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox41, Me.TextBox23, Me.TextBox21, Me.TextBox36, Me.TextBox39, Me.txtMomento, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.TextBox9, Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox5})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.016158977523446083R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.938987731933594R), Telerik.Reporting.Drawing.Unit.Cm(0.59989929199218745R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=  Fields.Data.Disc1"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = False
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.SIT", Telerik.Reporting.FilterOperator.Like, "Standard"))
        formattingRule2.Style.Visible = False
        Me.TextBox41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.139999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.019999999552965164R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R))
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "= Fields.Data.SIT"
        '
        'TextBox23
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.CIF", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Visible = False
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.540000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0.019999999552965164R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= Fields.Data.CIF"
        '
        'TextBox21
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.Nota3P", Telerik.Reporting.FilterOperator.Like, "Standard"))
        formattingRule4.Style.Visible = False
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.949999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.019999999552965164R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.Data.Nota3P"
        '
        'TextBox36
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.SIT", Telerik.Reporting.FilterOperator.Like, "Standard"))
        formattingRule5.Style.Visible = False
        Me.TextBox36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.337297439575195R), Telerik.Reporting.Drawing.Unit.Cm(0.016158977523446083R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "SIT"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.750008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.016158977523446083R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox39.Style.Color = System.Drawing.Color.Navy
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "CIF"
        '
        'txtMomento
        '
        Me.txtMomento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.019999999552965164R))
        Me.txtMomento.Name = "txtMomento"
        Me.txtMomento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721311R))
        Me.txtMomento.Style.Color = System.Drawing.Color.Navy
        Me.txtMomento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMomento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMomento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.641666412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.6776172518730164R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.295830249786377R), Telerik.Reporting.Drawing.Unit.Cm(0.29979893565177917R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "FALTAS"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.641666412353516R), Telerik.Reporting.Drawing.Unit.Cm(1.0215756893157959R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4477164745330811R), Telerik.Reporting.Drawing.Unit.Cm(0.38281711935997009R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Justificadas"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.641666412353516R), Telerik.Reporting.Drawing.Unit.Cm(1.4184504747390747R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4477164745330811R), Telerik.Reporting.Drawing.Unit.Cm(0.40302529931068421R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= IIf(Fields.Data.FJustificadas=0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data." &
    "FJustificadas)"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.102291107177734R), Telerik.Reporting.Drawing.Unit.Cm(1.4184504747390747R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4477164745330811R), Telerik.Reporting.Drawing.Unit.Cm(0.40302553772926331R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= IIf(Fields.Data.FInjustificadas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Da" &
    "ta.FInjustificadas)"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.102291107177734R), Telerik.Reporting.Drawing.Unit.Cm(1.0215756893157959R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4477164745330811R), Telerik.Reporting.Drawing.Unit.Cm(0.38281711935997009R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Injustificadas"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.550209045410156R), Telerik.Reporting.Drawing.Unit.Cm(1.4184504747390747R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3862469196319580R), Telerik.Reporting.Drawing.Unit.Cm(0.40302553772926331R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= IIf(Fields.Data.Total= 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.Total)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.550209045410156R), Telerik.Reporting.Drawing.Unit.Cm(1.0215756893157959R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3862469196319580R), Telerik.Reporting.Drawing.Unit.Cm(0.38281711935997009R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Total"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.207499504089355R), Telerik.Reporting.Drawing.Unit.Cm(1.0215756893157959R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4339661598205566R), Telerik.Reporting.Drawing.Unit.Cm(0.38281711935997009R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Assistidas"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.207499504089355R), Telerik.Reporting.Drawing.Unit.Cm(1.4184504747390747R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4339661598205566R), Telerik.Reporting.Drawing.Unit.Cm(0.40312540531158447R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= IIf(Fields.Data.AAssistidas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.AA" &
    "ssistidas)"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.757594585418701R), Telerik.Reporting.Drawing.Unit.Cm(1.0215756893157959R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4440906047821045R), Telerik.Reporting.Drawing.Unit.Cm(0.38281711935997009R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Dadas"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.757594585418701R), Telerik.Reporting.Drawing.Unit.Cm(1.4184504747390747R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4440906047821045R), Telerik.Reporting.Drawing.Unit.Cm(0.40302526950836182R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= IIf(Fields.Data.ADadas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data.ADadas" &
    ")"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.312708377838135R), Telerik.Reporting.Drawing.Unit.Cm(1.4184504747390747R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4446856975555420R), Telerik.Reporting.Drawing.Unit.Cm(0.40302529931068421R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= IIf(Fields.Data.APrevistas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.AP" &
    "revistas)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.312708377838135R), Telerik.Reporting.Drawing.Unit.Cm(1.0215756893157959R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4446856975555420R), Telerik.Reporting.Drawing.Unit.Cm(0.38281711935997009R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Previstas"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.312708377838135R), Telerik.Reporting.Drawing.Unit.Cm(0.6776172518730164R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3287577629089355R), Telerik.Reporting.Drawing.Unit.Cm(0.29135790467262268R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "AULAS"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.6776172518730164R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(1.1494829654693604R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "ASSIDUIDADE"
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.050000000745058058R)
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'GroupHeaderSection2
        '
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.Dominio", Telerik.Reporting.FilterOperator.Like, "Standard"))
        formattingRule6.Style.Visible = False
        Me.GroupHeaderSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.58082771301269531R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.080826781690120697R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.909996032714844R), Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573731R))
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "= Fields.Data.Dominio"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.2000000476837158R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.Shape2, Me.Shape1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49999976158142090R))
        Me.txtNomeEscola.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8099999427795410R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8099999427795410R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.9326920509338379R))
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
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8001999855041504R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'detail
        '
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = True And Fields.Data.Parametro = 'Standard' And Field" &
            "s.Data.Classificacao = 'Standard', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule7.Style.Visible = False
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Parametro = 'Standard', True, Fal" &
            "se)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule8.Style.Visible = False
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Classificacao = 'Standard', Tr" &
            "ue, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule9.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7, formattingRule8, formattingRule9})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.59999942779541016R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox47})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.26458331942558289R), Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.700860977172852R), Telerik.Reporting.Drawing.Unit.Cm(0.51876676082611084R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.039865337312221527R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.760135650634766R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.Data.Parametro"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.800201416015625R), Telerik.Reporting.Drawing.Unit.Cm(0.018867548555135727R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8415226936340332R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.Data.Classificacao"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.7000010013580322R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel9, Me.Panel10, Me.txtAlineas, Me.Panel3})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Panel9
        '
        formattingRuleA1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRuleA1.Style.Visible = False
        Me.Panel9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRuleA1})
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDocente, Me.TextBox122})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.2469787597656250R), Telerik.Reporting.Drawing.Unit.Cm(0.87624979019165039R))
        Me.Panel9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel9.Style.Visible = True
        '
        'txtDocente
        '
        Me.txtDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010011990525526926R))
        Me.txtDocente.Name = "txtDocente"
        Me.txtDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1114578247070313R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.txtDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox122
        '
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573731R))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1114587783813477R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "Data ___/___/_____"
        '
        'Panel10
        '
        formattingRuleA2.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRuleA2.Style.Visible = False
        Me.Panel10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRuleA2})
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox123, Me.TextBox124})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.577916145324707R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3382234573364258R), Telerik.Reporting.Drawing.Unit.Cm(0.87624979019165039R))
        Me.Panel10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel10.Style.Visible = True
        '
        'TextBox123
        '
        Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.035521693527698517R), Telerik.Reporting.Drawing.Unit.Cm(0.00010011990525526926R))
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1735429763793945R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "O(A) Encarregado(a) de Educação: _____________________________"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1735429763793945R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "Data ___/___/_____"
        '
        'txtAlineas
        '
        formattingRuleA3.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRuleA3.Style.Visible = False
        Me.txtAlineas.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRuleA3})
        Me.txtAlineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1000006198883057R))
        Me.txtAlineas.Name = "txtAlineas"
        Me.txtAlineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.9137611389160160R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.txtAlineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAlineas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAlineas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAlineas.Style.Visible = True
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.TextBox164, Me.txtImpressos})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.4000006914138794R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.982402801513672R), Telerik.Reporting.Drawing.Unit.Cm(1.2768702507019043R))
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9998996257781982R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.9216518402099610R), Telerik.Reporting.Drawing.Unit.Cm(0.89980024099349976R))
        Me.txtMoradaEscola.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtIDRelatorio.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.921751022338867R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0410709381103520R), Telerik.Reporting.Drawing.Unit.Cm(0.39989966154098511R))
        Me.txtTelfEscola.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.923312187194824R), Telerik.Reporting.Drawing.Unit.Cm(0.50236487388610840R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0410709381103520R), Telerik.Reporting.Drawing.Unit.Cm(0.39999878406524658R))
        Me.txtFaxEscola.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.Visible = True
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.973140716552734R), Telerik.Reporting.Drawing.Unit.Cm(0.90256440639495850R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0000987052917480R), Telerik.Reporting.Drawing.Unit.Cm(0.37430590391159058R))
        Me.txtEmailEscola.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'TextBox164
        '
        Me.TextBox164.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.TextBox164.Format = "{0:G}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8892467021942139R), Telerik.Reporting.Drawing.Unit.Cm(0.90010219812393188R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3279433250427246R), Telerik.Reporting.Drawing.Unit.Cm(0.37430733442306519R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'txtImpressos
        '
        Me.txtImpressos.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtImpressos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.90010219812393188R))
        Me.txtImpressos.Name = "txtImpressos"
        Me.txtImpressos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8735424280166626R), Telerik.Reporting.Drawing.Unit.Cm(0.37430587410926819R))
        Me.txtImpressos.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.txtImpressos.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtImpressos.Style.Color = System.Drawing.Color.Gray
        Me.txtImpressos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpressos.Value = "Impresso em: "
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.9420714378356934R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtApreciacaoGlobal, Me.TextBox113, Me.TextBox110, Me.txtMedidasApoio, Me.txtTransita, Me.SubReportAvaliacaoGlobal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtApreciacaoGlobal
        '
        Me.txtApreciacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(2.304910182952881R))
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtApreciacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.879850387573242R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
        Me.txtApreciacaoGlobal.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtApreciacaoGlobal.Style.Color = System.Drawing.Color.Black
        Me.txtApreciacaoGlobal.Style.Font.Bold = False
        Me.txtApreciacaoGlobal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtApreciacaoGlobal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtApreciacaoGlobal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'TextBox113
        '
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R), Telerik.Reporting.Drawing.Unit.Cm(1.7420722246170044R))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.56263786554336548R))
        Me.TextBox113.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox113.Style.Color = System.Drawing.Color.Navy
        Me.TextBox113.Style.Font.Bold = False
        Me.TextBox113.Style.Font.Italic = True
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "APRECIAÇÃO GLOBAL"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R), Telerik.Reporting.Drawing.Unit.Cm(0.14207223057746887R))
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.55245977640151978R))
        Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox110.Style.Color = System.Drawing.Color.Navy
        Me.TextBox110.Style.Font.Bold = False
        Me.TextBox110.Style.Font.Italic = True
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "MEDIDAS DE APOIO"
        '
        'txtMedidasApoio
        '
        Me.txtMedidasApoio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R), Telerik.Reporting.Drawing.Unit.Cm(0.7420711517333984R))
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtMedidasApoio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.87984848022461R), Telerik.Reporting.Drawing.Unit.Cm(0.84207230806350708R))
        Me.txtMedidasApoio.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtMedidasApoio.Style.Color = System.Drawing.Color.Black
        Me.txtMedidasApoio.Style.Font.Bold = False
        Me.txtMedidasApoio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMedidasApoio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMedidasApoio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'txtTransita
        '
        formattingRuleA4.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraTransita", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRuleA4.Style.Visible = False
        Me.txtTransita.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRuleA4})
        Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.2420730590820313R))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.991142272949219R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransita.Style.Color = System.Drawing.Color.Black
        Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'SubReportAvaliacaoGlobal
        '
        formattingRuleA5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraAvaliacaoGlobal", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRuleA5.Style.Visible = False
        Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRuleA5})
        Me.SubReportAvaliacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.4420726299285889R))
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        instanceReportSource1.ReportDocument = Me.ParametroAvaliacao1
        Me.SubReportAvaliacaoGlobal.ReportSource = instanceReportSource1
        Me.SubReportAvaliacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox30, Me.txtNomeAluno, Me.txtCicloEnsino, Me.Panel2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.053333304822444916R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.56020855903625488R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "SÍNTESE DESCRITIVA"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7624998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5997986793518066R), Telerik.Reporting.Drawing.Unit.Cm(0.39226180315017700R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Color = System.Drawing.Color.White
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "Aluno"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3818745613098145R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.371255874633789R), Telerik.Reporting.Drawing.Unit.Cm(0.39226180315017700R))
        Me.txtNomeAluno.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.47624999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.053333304822444916R))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5735411643981934R), Telerik.Reporting.Drawing.Unit.Cm(0.56020855903625488R))
        Me.txtCicloEnsino.Style.Color = System.Drawing.Color.White
        Me.txtCicloEnsino.Style.Font.Bold = True
        Me.txtCicloEnsino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCicloEnsino.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCicloEnsino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAnoLetivo, Me.txtAno})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8206249475479126R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.0700000524520874R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Panel2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5232631983840292E-08R), Telerik.Reporting.Drawing.Unit.Cm(0.067708335816860199R))
        Me.txtAnoLetivo.Multiline = False
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3998999595642090R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtAno
        '
        Me.txtAno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.56800872087478638R))
        Me.txtAno.Multiline = False
        Me.txtAno.Name = "txtAno"
        Me.txtAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49989911913871765R))
        Me.txtAno.Style.Color = System.Drawing.Color.Navy
        Me.txtAno.Style.Font.Bold = True
        Me.txtAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.S016F.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'txtImpresso
        '
        Me.txtImpresso.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.90010219812393188R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8735424280166626R), Telerik.Reporting.Drawing.Unit.Cm(0.37430587410926819R))
        Me.txtImpresso.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.txtImpresso.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Value = "Impresso em: "
        '
        'group1
        '
        groupDisciplina.GroupFooter = Me.GroupFooterSection1
        groupDisciplina.GroupHeader = Me.GroupHeaderSection1
        groupDisciplina.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Data.Disc1"))
        groupDisciplina.Name = "Group1"
        '
        'group2
        '
        groupDominio.GroupFooter = Me.GroupFooterSection2
        groupDominio.GroupHeader = Me.GroupHeaderSection2
        groupDominio.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Data.Dominio"))
        groupDominio.Name = "Group2"
        '
        'RelatorioS016EX
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {groupDisciplina, groupDominio})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioS016EX"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents txtMomento As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents Group2 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents txtDocente As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents SubReportAvaliacaoGlobal As Telerik.Reporting.SubReport
    Friend WithEvents ParametroAvaliacao1 As Relatorios.Alunos.ParametroAvaliacao
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtCicloEnsino As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtAno As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents txtMedidasApoio As Telerik.Reporting.TextBox
    Private WithEvents txtApreciacaoGlobal As Telerik.Reporting.TextBox
    Private WithEvents txtTransita As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Private WithEvents txtAlineas As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents txtImpressos As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
End Class
End Namespace
