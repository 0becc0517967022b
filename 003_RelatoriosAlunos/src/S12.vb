Namespace Relatorios.Alunos
Partial Public Class S12
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group8 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.subBoletimVacinas = New Telerik.Reporting.SubReport()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.SubEB107 = New Telerik.Reporting.SubReport()
        Me.EB107 = New Relatorios.Alunos.EB107()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection7 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection7 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.Table8 = New Telerik.Reporting.Table()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.SubReportSaidaEscola = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table7 = New Telerik.Reporting.Table()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
        Me.subEnsinoArticulado = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.SubReportReligiaoMoral = New Telerik.Reporting.SubReport()
        Me.groupFooterSection8 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table6 = New Telerik.Reporting.Table()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.subReportMudancaEscola = New Telerik.Reporting.SubReport()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Dim TextBox62 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox49 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox6 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox104 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox7 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox5 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim txtIDRelatorio As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim Shape9 As Telerik.Reporting.Shape = New Telerik.Reporting.Shape()
        Dim groupFooterSection2 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim PictureBox1 As Telerik.Reporting.PictureBox = New Telerik.Reporting.PictureBox()
        Dim TextBox9 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox7 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox8 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim Panel3 As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim TextBox69 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim Panel6 As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim TextBox68 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox65 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox13 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox39 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox38 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox44 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox42 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox41 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox196 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox195 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox194 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox193 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox192 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox191 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox190 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox189 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox188 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox187 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox186 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox185 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me.EB107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox62
        '
        TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        TextBox62.Name = "TextBox62"
        TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.320000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox62.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox62.Style.Color = System.Drawing.Color.White
        TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox62.Value = "DISCIPLINA DE FREQUÊNCIA FACULTATIVA"
        '
        'TextBox49
        '
        TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        TextBox49.Name = "TextBox49"
        TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox49.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox49.Style.Color = System.Drawing.Color.White
        TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox49.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox49.Value = "SE PRETENDER MUDAR DE ESCOLA, INDIQUE QUAL PRETENDE FREQUENTAR, POR ORDEM DE PREFERÊNCIA"
        '
        'HtmlTextBox6
        '
        HtmlTextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.0970698669552803R))
        HtmlTextBox6.Name = "HtmlTextBox6"
        HtmlTextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        HtmlTextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox6.Value = "O(A) Encarregado(a) de Educação:"
        '
        'TextBox104
        '
        TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.5472684502601624R))
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox104.Value = "Data: __/__/____"
        '
        'HtmlTextBox7
        '
        HtmlTextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.0970698669552803R))
        HtmlTextBox7.Name = "HtmlTextBox7"
        HtmlTextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.540973424911499R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        HtmlTextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox7.Value = "O(A) Diretor(a) de Turma:"
        '
        'TextBox1
        '
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.5472684502601624R))
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox1.Value = "Data: __/__/____"
        '
        'HtmlTextBox5
        '
        HtmlTextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        HtmlTextBox5.Name = "HtmlTextBox5"
        HtmlTextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        HtmlTextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        HtmlTextBox5.Value = "<span style=""color: #808080""><strong>{Fields.TituloTextoRodape}</strong></span> {Fields.TextoRodape}"
        '
        'txtIDRelatorio
        '
        txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        txtIDRelatorio.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Id"))
        txtIDRelatorio.CanShrink = True
        txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031248091254383326R), Telerik.Reporting.Drawing.Unit.Cm(0.25106778740882874R))
        txtIDRelatorio.Name = "txtIDRelatorio"
        txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9366748332977295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        txtIDRelatorio.Style.Font.Bold = False
        txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtIDRelatorio.TextWrap = False
        '
        'Shape9
        '
        Shape9.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.04481646418571472R))
        Shape9.Name = "Shape9"
        Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Shape9.Stretch = True
        Shape9.Style.LineColor = System.Drawing.Color.Silver
        Shape9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupFooterSection2
        '
        groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23999999463558197R)
        groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.subBoletimVacinas})
        groupFooterSection2.Name = "groupFooterSection2"
        groupFooterSection2.Style.BorderColor.Default = System.Drawing.Color.Gray
        groupFooterSection2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'subBoletimVacinas
        '
        Me.subBoletimVacinas.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.subBoletimVacinas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.subBoletimVacinas.Name = "subBoletimVacinas"
        Me.subBoletimVacinas.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
            .ReportDocument = Nothing
        }
        Me.subBoletimVacinas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Inch(0.23999999463558197R))
        '
        'PictureBox1
        '
        PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.Foto"))
        PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.983123779296875R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(2.75R))
        PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox9
        '
        TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.488332748413086R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        TextBox9.Name = "TextBox9"
        TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.521066665649414R), Telerik.Reporting.Drawing.Unit.Cm(0.4200005829334259R))
        TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox9.Style.Color = System.Drawing.Color.Navy
        TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox9.Value = "= Fields.AnoSeguinte"
        '
        'TextBox7
        '
        TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        TextBox7.Name = "TextBox7"
        TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016R), Telerik.Reporting.Drawing.Unit.Cm(0.6000009179115295R))
        TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox7.Style.Color = System.Drawing.Color.White
        TextBox7.Style.Font.Bold = True
        TextBox7.Style.Font.Name = "Tahoma"
        TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox7.Value = "= Fields.Titulo"
        '
        'HtmlTextBox8
        '
        HtmlTextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.14548207819461823R))
        HtmlTextBox8.Name = "HtmlTextBox8"
        HtmlTextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        HtmlTextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox8.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        HtmlTextBox8.Value = "<span style=""color: #808080""><strong>{Fields.TituloObservacoes}</strong><strong> </strong></span>{Fields.Observacoes}"
        '
        'Panel3
        '
        Panel3.Docking = Telerik.Reporting.DockingStyle.Fill
        Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel5, TextBox68, TextBox65, Me.SubEB107})
        Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Panel3.Name = "Panel3"
        Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'Panel5
        '
        Me.Panel5.Anchoring = CType((((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom) Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox69, Panel6})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.954561233520508R), Telerik.Reporting.Drawing.Unit.Cm(0.68791663646698R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.917932510375977R), Telerik.Reporting.Drawing.Unit.Cm(1.1352183818817139R))
        '
        'TextBox69
        '
        TextBox69.Docking = Telerik.Reporting.DockingStyle.Top
        TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        TextBox69.Name = "TextBox69"
        TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.917932510375977R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox69.Style.Color = System.Drawing.Color.Navy
        TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox69.Value = "Observações/Disciplinas de escolha"
        '
        'Panel6
        '
        Panel6.Docking = Telerik.Reporting.DockingStyle.Fill
        Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox70})
        Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Panel6.Name = "Panel6"
        Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.917932510375977R), Telerik.Reporting.Drawing.Unit.Cm(0.7352184057235718R))
        Panel6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Panel6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        '
        'TextBox70
        '
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1587499976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.598879814147949R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "=Fields.ObservacaoDisciplinasDeEscolha"
        '
        'TextBox68
        '
        TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.13541647791862488R))
        TextBox68.Name = "TextBox68"
        TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.971255302429199R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox68.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox68.Style.Color = System.Drawing.Color.White
        TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox68.Value = "DISCIPLINAS EM QUE PRETENDE MATRICULAR-SE *"
        '
        'TextBox65
        '
        TextBox65.Docking = Telerik.Reporting.DockingStyle.Bottom
        TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R))
        TextBox65.Name = "TextBox65"
        TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox65.Style.Color = System.Drawing.Color.Navy
        TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox65.Value = "* No caso de pretender-se fazer melhoria, assinalar com M a(s) respetiva(s) quadrícula(s)."
        '
        'SubEB107
        '
        Me.SubEB107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.054560620337724686R), Telerik.Reporting.Drawing.Unit.Cm(0.68791663646698R))
        Me.SubEB107.Name = "SubEB107"
        Me.SubEB107.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
            .ReportDocument = Me.EB107
        }
        Me.SubEB107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        '
        'EB107
        '
        Me.EB107.Name = "EB107"
        '
        'TextBox13
        '
        TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        TextBox13.Name = "TextBox13"
        TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox13.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox13.Style.BorderColor.Default = System.Drawing.Color.Navy
        TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox13.Style.Color = System.Drawing.Color.White
        TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox13.Value = "IDENTIFICAÇÃO DO ALUNO"
        '
        'TextBox39
        '
        TextBox39.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CodigoPostal4 + "" - "" + Fields.CodigoPostal3 + "" - "" + Fields.LocalidadeAluno"))
        TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9002004861831665R), Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R))
        TextBox39.Name = "TextBox39"
        TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox39.Style.BackgroundColor = System.Drawing.Color.White
        TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox39.Style.Color = System.Drawing.Color.Black
        TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox38
        '
        TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R))
        TextBox38.Name = "TextBox38"
        TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox38.Style.Color = System.Drawing.Color.Navy
        TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox38.Value = "Cód. postal"
        '
        'TextBox44
        '
        TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        TextBox44.Name = "TextBox44"
        TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox44.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox44.Style.Color = System.Drawing.Color.White
        TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox44.Value = "ATUALIZAÇÃO DE DADOS (se houver alterações em relação ao ano anterior)" & vbCrLf
        '
        'TextBox42
        '
        TextBox42.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.NEE = True, ""X"", """")"))
        TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.834983825683594R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        TextBox42.Name = "TextBox42"
        TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0989810228347778R), Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958R))
        TextBox42.Style.BackgroundColor = System.Drawing.Color.White
        TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox42.Style.Color = System.Drawing.Color.Black
        TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox41
        '
        TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        TextBox41.Name = "TextBox41"
        TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.930000305175781R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox41.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox41.Style.Color = System.Drawing.Color.White
        TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox41.Value = "SITUAÇÃO NO ÚLTIMO ANO EM QUE ESTEVE MATRICULADO"
        '
        'TextBox196
        '
        TextBox196.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.52940559387207R), Telerik.Reporting.Drawing.Unit.Cm(2.8046822547912598R))
        TextBox196.Name = "TextBox196"
        TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470593452453613R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox196.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox196.Style.Color = System.Drawing.Color.Navy
        TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox196.Value = ""
        '
        'TextBox195
        '
        TextBox195.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.835069179534912R), Telerik.Reporting.Drawing.Unit.Cm(2.8046822547912598R))
        TextBox195.Name = "TextBox195"
        TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6943752765655518R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox195.Style.Color = System.Drawing.Color.Navy
        TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox195.Value = "Tipo de documento:"
        '
        'TextBox194
        '
        TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.750277519226074R), Telerik.Reporting.Drawing.Unit.Cm(2.8046822547912598R))
        TextBox194.Name = "TextBox194"
        TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox194.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox194.Value = ""
        '
        'TextBox193
        '
        TextBox193.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.8046822547912598R))
        TextBox193.Name = "TextBox193"
        TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox193.Style.Color = System.Drawing.Color.Navy
        TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox193.Value = "Verificação do documento de identificação"
        '
        'TextBox192
        '
        TextBox192.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1167657375335693R))
        TextBox192.Name = "TextBox192"
        TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.300002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox192.Style.Color = System.Drawing.Color.Navy
        TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox192.Value = "Verificação dos últimos dados relativos à composição do agregado familiar validados pela Autoridade Tributária"
        '
        'TextBox191
        '
        TextBox191.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.481527328491211R), Telerik.Reporting.Drawing.Unit.Cm(2.0903072357177734R))
        TextBox191.Name = "TextBox191"
        TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox191.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox191.Value = ""
        '
        'TextBox190
        '
        TextBox190.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.501944541931152R), Telerik.Reporting.Drawing.Unit.Cm(1.402390718460083R))
        TextBox190.Name = "TextBox190"
        TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox190.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox190.Value = ""
        '
        'TextBox189
        '
        TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.402390718460083R))
        TextBox189.Name = "TextBox189"
        TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox189.Style.Color = System.Drawing.Color.Navy
        TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox189.Value = "Verificação do subsistema de saúde/seguradora (caso aplicável)"
        '
        'TextBox188
        '
        TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.020277500152588R), Telerik.Reporting.Drawing.Unit.Cm(0.7144740223884583R))
        TextBox188.Name = "TextBox188"
        TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox188.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox188.Value = ""
        '
        'TextBox187
        '
        TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7144740223884583R))
        TextBox187.Name = "TextBox187"
        TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox187.Style.Color = System.Drawing.Color.Navy
        TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox187.Value = "Verificação do Cartão de Utente/Beneficiário (SNS)"
        '
        'TextBox186
        '
        TextBox186.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        TextBox186.Name = "TextBox186"
        TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox186.Style.Color = System.Drawing.Color.Navy
        TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox186.Value = "Verificação do n.º de identificação da Segurança Social (NISS)"
        '
        'TextBox185
        '
        TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.422569274902344R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        TextBox185.Name = "TextBox185"
        TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox185.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox185.Value = ""
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4, Me.Panel2})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox7, Me.Shape7, TextBox1})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499180793762207R), Telerik.Reporting.Drawing.Unit.Cm(0.2681737542152405R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.741173267364502R), Telerik.Reporting.Drawing.Unit.Cm(0.39697185158729553R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.458526611328125R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox6, Me.Shape6, TextBox104})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2681737542152405R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899699687957764R), Telerik.Reporting.Drawing.Unit.Cm(0.39697185158729553R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape6.Style.LineColor = System.Drawing.Color.Black
        Me.Shape6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000003337860107R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.Panel1)
        TableGroup1.Name = "tableGroup"
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Name = "Table1"
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup2.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup2)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R))
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, PictureBox1, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.TextBox56, Me.TextBox64})
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R))
        Me.Panel1.StyleName = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Comentario"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.996874809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.132812738418579R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.NumProcesso"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.38104248046875R), Telerik.Reporting.Drawing.Unit.Cm(1.132812738418579R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.4200005829334259R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Processo n.º"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.079167366027832R), Telerik.Reporting.Drawing.Unit.Cm(1.132812738418579R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.42000141739845276R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.White
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.AnoLetivoSeguinte"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.38104248046875R), Telerik.Reporting.Drawing.Unit.Cm(2.3301000595092773R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.4200005829334259R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.White
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Número"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.996874809265137R), Telerik.Reporting.Drawing.Unit.Cm(2.3301000595092773R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.996874809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.7328128814697266R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Color = System.Drawing.Color.Navy
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "=Fields.NRSigo"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.38104248046875R), Telerik.Reporting.Drawing.Unit.Cm(1.7328128814697266R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.4200005829334259R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.White
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "N.º SIGO"
        '
        'groupFooterSection5
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostraTextoRodape", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        Me.groupFooterSection5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23999999463558197R)
        Me.groupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox5})
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupFooterSection5.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'groupHeaderSection5
        '
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupHeaderSection5.Style.Visible = False
        '
        'groupFooterSection7
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Observacoes is  Null OR Fields.Observacoes like ''", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule2.Style.Visible = False
        Me.groupFooterSection7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.groupFooterSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6454814672470093R)
        Me.groupFooterSection7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox8})
        Me.groupFooterSection7.Name = "groupFooterSection7"
        Me.groupFooterSection7.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'groupHeaderSection7
        '
        Me.groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        Me.groupHeaderSection7.Style.Visible = False
        '
        'groupFooterSection4
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeAutorizacaoSaidaEscola", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule3.Style.Visible = False
        Me.groupFooterSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9999992251396179R)
        Me.groupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table8})
        Me.groupFooterSection4.Name = "groupFooterSection4"
        '
        'Table8
        '
        Me.Table8.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table8.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table8.Body.SetCellContent(0, 0, Me.Panel13)
        TableGroup3.Name = "tableGroup7"
        Me.Table8.ColumnGroups.Add(TableGroup3)
        Me.Table8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel13})
        Me.Table8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00019809298100881279R))
        Me.Table8.Name = "Table8"
        TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup4.Name = "detailTableGroup7"
        Me.Table8.RowGroups.Add(TableGroup4)
        Me.Table8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'Panel13
        '
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportSaidaEscola})
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Panel13.StyleName = ""
        '
        'SubReportSaidaEscola
        '
        Me.SubReportSaidaEscola.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.SubReportSaidaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.SubReportSaidaEscola.Name = "SubReportSaidaEscola"
        Me.SubReportSaidaEscola.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
            .ReportDocument = Nothing
        }
        Me.SubReportSaidaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.Style.Visible = False
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3405457735061646R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table7})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.groupFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'Table7
        '
        Me.Table7.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table7.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R)))
        Me.Table7.Body.SetCellContent(0, 0, Me.Panel12)
        TableGroup5.Name = "tableGroup6"
        Me.Table7.ColumnGroups.Add(TableGroup5)
        Me.Table7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel12})
        Me.Table7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00019593980687204748R))
        Me.Table7.Name = "Table7"
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup6.Name = "detailTableGroup6"
        Me.Table7.RowGroups.Add(TableGroup6)
        Me.Table7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R))
        '
        'Panel12
        '
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox196, TextBox195, TextBox194, TextBox193, TextBox192, TextBox191, TextBox190, TextBox189, TextBox188, TextBox187, TextBox186, TextBox185})
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R))
        Me.Panel12.StyleName = ""
        '
        'groupHeaderSection1
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraAnoTurma", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule4.Style.Visible = False
        Me.groupHeaderSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11, Me.TextBox12, TextBox9})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.403541564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0800000429153442R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.White
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Ano"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.022915840148926R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.078532338142395R), Telerik.Reporting.Drawing.Unit.Cm(0.42000141739845276R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.White
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Turma"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.101649284362793R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6008679866790771R), Telerik.Reporting.Drawing.Unit.Cm(0.42000141739845276R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(7.503125190734863R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table3, Me.Table4})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(3.70302414894104R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.Panel7)
        TableGroup7.Name = "tableGroup1"
        Me.Table2.ColumnGroups.Add(TableGroup7)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table2.Name = "Table2"
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup8.Name = "detailTableGroup1"
        Me.Table2.RowGroups.Add(TableGroup8)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.70302414894104R))
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox13, TextBox39, TextBox38, Me.TextBox37, Me.TextBox36, Me.TextBox35, Me.TextBox34, Me.TextBox33, Me.TextBox32, Me.TextBox31, Me.TextBox30, Me.TextBox29, Me.TextBox28, Me.TextBox27, Me.TextBox26, Me.TextBox25, Me.TextBox24, Me.TextBox23, Me.TextBox22, Me.TextBox21, Me.TextBox20, Me.TextBox19, Me.TextBox18, Me.TextBox16, Me.TextBox15, Me.TextBox17, Me.TextBox14})
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.70302414894104R))
        Me.Panel7.StyleName = ""
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.4004011154174805R), Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999798536300659R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Contacto telefónico"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.400400161743164R), Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6027936935424805R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= Fields.ContactoTelefonicoAluno"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.379029273986816R), Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.598879337310791R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "= Fields.Email"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.00339412689209R), Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3754353523254395R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Email"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.592916488647461R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787592649459839R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Morada"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(2.592916488647461R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.61168670654297R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Black
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= Fields.ResidenciaAluno"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3799997568130493R), Telerik.Reporting.Drawing.Unit.Cm(2.0902082920074463R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.221041679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "= Fields.NomePai"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0902082920074463R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787592649459839R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "Filho de"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.795000076293945R), Telerik.Reporting.Drawing.Unit.Cm(2.0902082920074463R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8018752932548523R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "e de"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.69458293914795R), Telerik.Reporting.Drawing.Unit.Cm(2.0902082920074463R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.27979040145874R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "= Fields.NomeMae"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(1.587499976158142R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.179590225219727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "= Fields.Naturalidade"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.587499976158142R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7996997833251953R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Freguesia de residência"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.58395767211914R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3781139850616455R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.NIF"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.578540802001953R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "NIF"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.874374389648438R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "NISS"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.879791259765625R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.NISS"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0908331871032715R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499799966812134R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.DataValidade"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7889580726623535R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox20.Style.Color = System.Drawing.Color.Navy
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "Data validade"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787592649459839R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "N.º doc."
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1210408210754395R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.NumBI"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.879791259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.5820833444595337R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Data nascimento"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.499166488647461R), Telerik.Reporting.Drawing.Unit.Cm(0.5820833444595337R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.479793071746826R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.DataNascimento"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(0.5820833444595337R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.NomeAluno"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5820833444595337R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Nome"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.Panel8)
        TableGroup9.Name = "tableGroup2"
        Me.Table3.ColumnGroups.Add(TableGroup9)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel8})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.9031248092651367R))
        Me.Table3.Name = "Table3"
        TableGroup10.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup10.Name = "detailTableGroup2"
        Me.Table3.RowGroups.Add(TableGroup10)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R))
        '
        'Panel8
        '
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox51, Me.Shape3, Me.TextBox52, Me.TextBox54, Me.TextBox55, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61})
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R))
        Me.Panel8.StyleName = ""
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.134166717529297R), Telerik.Reporting.Drawing.Unit.Cm(0.47634902596473694R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.792707681655884R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "=Fields.ParentescoEENovo"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(0.47634902596473694R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9702014923095703R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox46.Style.Color = System.Drawing.Color.Navy
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Parentesco"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.47634902596473694R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "Nome do Encarregado de Educação"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.400199890136719R), Telerik.Reporting.Drawing.Unit.Cm(0.47634902596473694R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.602160453796387R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "=Fields.NomeEENovo"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4288489818572998R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3735417127609253R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox51.Style.Color = System.Drawing.Color.Navy
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "Morada"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3768749237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.1113489866256714R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R), Telerik.Reporting.Drawing.Unit.Cm(1.0000019073486328R))
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        Me.Shape3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.177274703979492R), Telerik.Reporting.Drawing.Unit.Cm(1.1113489866256714R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.802993774414062R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "=Fields.MoradaAlunoNovo"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7770755290985107R), Telerik.Reporting.Drawing.Unit.Cm(1.1113489866256714R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox54.Style.Color = System.Drawing.Color.Navy
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "Aluno"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7770755290985107R), Telerik.Reporting.Drawing.Unit.Cm(1.7198907136917114R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Navy
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "E. Educ."
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1772758960723877R), Telerik.Reporting.Drawing.Unit.Cm(1.7198907136917114R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.802993774414062R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "=Fields.MoradaEENovo"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.134166717529297R), Telerik.Reporting.Drawing.Unit.Cm(1.1113489866256714R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799797773361206R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "=Fields.ContactoTelefonicoAlunoNovo"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(1.1113489866256714R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9702014923095703R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox59.Style.Color = System.Drawing.Color.Navy
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Contacto telefónico"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(1.7198907136917114R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9702014923095703R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Contacto telefónico"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.134166717529297R), Telerik.Reporting.Drawing.Unit.Cm(1.7198907136917114R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8046040534973145R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "=Fields.ContactoTelefonicoEENovo"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.Panel9)
        TableGroup11.Name = "tableGroup3"
        Me.Table4.ColumnGroups.Add(TableGroup11)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel9})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.303125858306885R))
        Me.Table4.Name = "Table4"
        TableGroup12.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup12.Name = "detailTableGroup3"
        Me.Table4.RowGroups.Add(TableGroup12)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
        '
        'Panel9
        '
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, TextBox42, TextBox41, Me.TextBox40})
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
        Me.Panel9.StyleName = ""
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.933332443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "NEE"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Frequentou o {Fields.NomeCurso}, em {Fields.Anoletivo}, no {Fields.AnoAnterior} A" &
    "no, Turma {Fields.TurmaAnterior}"
        '
        'groupFooterSection6
        '
        Me.groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R)
        Me.groupFooterSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.subEnsinoArticulado})
        Me.groupFooterSection6.Name = "groupFooterSection6"
        '
        'subEnsinoArticulado
        '
        Me.subEnsinoArticulado.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.subEnsinoArticulado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.subEnsinoArticulado.Name = "subEnsinoArticulado"
        Me.subEnsinoArticulado.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
            .ReportDocument = Nothing
        }
        Me.subEnsinoArticulado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R))
        '
        'groupHeaderSection6
        '
        Me.groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection6.Name = "groupHeaderSection6"
        Me.groupHeaderSection6.Style.Visible = False
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6354155540466309R)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox50})
        Me.groupFooterSection3.Name = "groupFooterSection3"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020024615805596113R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6782326698303223R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox50.Style.Color = System.Drawing.Color.White
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox50.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox50.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "OUTROS DADOS"
        '
        'groupHeaderSection3
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeMoral", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule5.Style.Visible = False
        Me.groupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2001011371612549R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.Panel10)
        TableGroup13.Name = "tableGroup4"
        Me.Table5.ColumnGroups.Add(TableGroup13)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel10})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table5.Name = "Table5"
        TableGroup14.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup14.Name = "detailTableGroup4"
        Me.Table5.RowGroups.Add(TableGroup14)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        '
        'Panel10
        '
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox62, Me.SubReportReligiaoMoral})
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.Panel10.StyleName = ""
        '
        'SubReportReligiaoMoral
        '
        Me.SubReportReligiaoMoral.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.SubReportReligiaoMoral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6001998782157898R))
        Me.SubReportReligiaoMoral.Name = "SubReportReligiaoMoral"
        Me.SubReportReligiaoMoral.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
            .ReportDocument = Nothing
        }
        Me.SubReportReligiaoMoral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5997006893157959R))
        '
        'groupFooterSection8
        '
        Me.groupFooterSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupFooterSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel3})
        Me.groupFooterSection8.Name = "groupFooterSection8"
        '
        'groupHeaderSection8
        '
        Me.groupHeaderSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        Me.groupHeaderSection8.Style.Visible = False
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.799999713897705R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9874999523162842R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.596041679382324R))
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
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.463749885559082R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraMudarTurma", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule6.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.540099024772644R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(19.0R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.5399999618530273R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.Panel11)
        TableGroup15.Name = "tableGroup5"
        Me.Table6.ColumnGroups.Add(TableGroup15)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel11})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.Table6.Name = "Table6"
        TableGroup16.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup16.Name = "detailTableGroup5"
        Me.Table6.RowGroups.Add(TableGroup16)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5399999618530273R))
        '
        'Panel11
        '
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox49, Me.subReportMudancaEscola})
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5399999618530273R))
        Me.Panel11.StyleName = ""
        '
        'subReportMudancaEscola
        '
        Me.subReportMudancaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5350189805030823R))
        Me.subReportMudancaEscola.Name = "subReportMudancaEscola"
        Me.subReportMudancaEscola.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
            .ReportDocument = Nothing
        }
        Me.subReportMudancaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7448170185089111R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresso, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, txtIDRelatorio, Me.txtMoradaEscola, Shape9})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtImpresso
        '
        Me.txtImpresso.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0745984315872192R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.024171829223633R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Bold = False
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.90164566040039R), Telerik.Reporting.Drawing.Unit.Cm(0.25106778740882874R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0981550216674805R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.822155952453613R), Telerik.Reporting.Drawing.Unit.Cm(0.6744011044502258R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.177842140197754R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.822155952453613R), Telerik.Reporting.Drawing.Unit.Cm(1.0745984315872192R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.177745819091797R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9897916316986084R), Telerik.Reporting.Drawing.Unit.Cm(0.25106778740882874R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.910208702087402R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.TextWrap = False
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.S12.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox7})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'RelatorioSEC012
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        group5.GroupFooter = Me.groupFooterSection5
        group5.GroupHeader = Me.groupHeaderSection5
        group5.Name = "group5"
        group7.GroupFooter = Me.groupFooterSection7
        group7.GroupHeader = Me.groupHeaderSection7
        group7.Name = "group7"
        group4.GroupFooter = Me.groupFooterSection4
        group4.GroupHeader = Me.groupHeaderSection4
        group4.Name = "group4"
        group1.GroupFooter = Me.groupFooterSection1
        group1.GroupHeader = Me.groupHeaderSection1
        group1.Name = "group1"
        group2.GroupFooter = groupFooterSection2
        group2.GroupHeader = Me.groupHeaderSection2
        group2.Name = "group2"
        group6.GroupFooter = Me.groupFooterSection6
        group6.GroupHeader = Me.groupHeaderSection6
        group6.Name = "group6"
        group3.GroupFooter = Me.groupFooterSection3
        group3.GroupHeader = Me.groupHeaderSection3
        group3.Name = "group3"
        group8.GroupFooter = Me.groupFooterSection8
        group8.GroupHeader = Me.groupHeaderSection8
        group8.Name = "group8"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group, group5, group7, group4, group1, group2, group6, group3, group8})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection7, Me.groupFooterSection7, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, groupFooterSection2, Me.groupHeaderSection6, Me.groupFooterSection6, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection8, Me.groupFooterSection8, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioSEC012"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me.EB107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
