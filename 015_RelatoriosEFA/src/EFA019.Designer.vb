Partial Class EFA019
    Inherits Telerik.Reporting.Report
	
    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not change
    ''' the contents of this method with the code editor.
    ''' </summary>
	Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule
        Dim group1 As Telerik.Reporting.Group
        Dim htmlTextBox1 As Telerik.Reporting.HtmlTextBox
        Dim htmlTextBox2 As Telerik.Reporting.HtmlTextBox
        Dim htmlTextBox4 As Telerik.Reporting.HtmlTextBox
        Dim shape3 As Telerik.Reporting.Shape
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup2 As Telerik.Reporting.TableGroup
        Dim tableGroup3 As Telerik.Reporting.TableGroup
        Dim tableGroup4 As Telerik.Reporting.TableGroup
        Dim tableGroup5 As Telerik.Reporting.TableGroup
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup2 = New Telerik.Reporting.TableGroup
        tableGroup3 = New Telerik.Reporting.TableGroup
        tableGroup4 = New Telerik.Reporting.TableGroup
        tableGroup5 = New Telerik.Reporting.TableGroup
        formattingRule1 = New Telerik.Reporting.Drawing.FormattingRule
        group1 = New Telerik.Reporting.Group
        styleRule1 = New Telerik.Reporting.Drawing.StyleRule
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.TextBox195 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.Table1 = New Telerik.Reporting.Table
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.Shape4 = New Telerik.Reporting.Shape
        Me.txtFieldDiretor = New Telerik.Reporting.TextBox
        Me.txtDataDiretor = New Telerik.Reporting.TextBox
        Me.shapeDiretor = New Telerik.Reporting.Shape
        Me.HtmlTextBoxDiretor = New Telerik.Reporting.HtmlTextBox
        Me.Shape7 = New Telerik.Reporting.Shape
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.Table3 = New Telerik.Reporting.Table
        Me.TextBox167 = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.TextBox12 = New Telerik.Reporting.TextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox10 = New Telerik.Reporting.TextBox
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.Shape2 = New Telerik.Reporting.Shape
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.txtRelatorio = New Telerik.Reporting.TextBox
        Me.txtTurma = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.txtDisciplina = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
        Me.txtUCUFCD = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.txtNomeMod = New Telerik.Reporting.TextBox
        Me.txtEmpresa = New Telerik.Reporting.TextBox
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox
        Me.TextBox80 = New Telerik.Reporting.TextBox
        Me.TextBox79 = New Telerik.Reporting.TextBox
        Me.TextBox78 = New Telerik.Reporting.TextBox
        shape3 = New Telerik.Reporting.Shape
        htmlTextBox1 = New Telerik.Reporting.HtmlTextBox
        htmlTextBox4 = New Telerik.Reporting.HtmlTextBox
        Dim textBox13 As Telerik.Reporting.TextBox
        Dim textBox14 As Telerik.Reporting.TextBox
        Dim textBox17 As Telerik.Reporting.TextBox
        Dim textBox21 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox
        textBox17 = New Telerik.Reporting.TextBox
        textBox14 = New Telerik.Reporting.TextBox
        htmlTextBox2 = New Telerik.Reporting.HtmlTextBox
        textBox13 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'shape3
        '
        shape3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        shape3.Name = "Shape3"
        shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.19292426109313965R))
        shape3.Stretch = True
        shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        shape3.Style.LineColor = System.Drawing.Color.Silver
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.572601318359375R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "NÚMERO"
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.41654109954834R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.Color = System.Drawing.Color.Navy
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "NOME"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8066297769546509R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "HORAS DADAS"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5539259910583496R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "HORAS ASSISTIDAS"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6503024101257324R), Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "OBSERVAÇÃO"
        '
        'htmlTextBox1
        '
        htmlTextBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        htmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.958541393280029R), Telerik.Reporting.Drawing.Unit.Cm(0.5646820664405823R))
        htmlTextBox1.Name = "HtmlTextBox1"
        htmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772171020508R), Telerik.Reporting.Drawing.Unit.Cm(0.29989826679229736R))
        htmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        htmlTextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        htmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        htmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        htmlTextBox1.Value = "O(A) Mediador(a),"
        '
        'htmlTextBox4
        '
        htmlTextBox4.Name = "HtmlTextBox4"
        htmlTextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(0.5604115724563599R))
        htmlTextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        htmlTextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        htmlTextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        htmlTextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        htmlTextBox4.Value = "O(A) Professor(a),"
        '
        'textBox21
        '
        textBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6390931606292725R))
        textBox21.Name = "TextBox21"
        textBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.19577169418335R), Telerik.Reporting.Drawing.Unit.Cm(0.42309001088142395R))
        textBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        textBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        textBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        textBox21.Value = "= Fields.Assinatura"
        '
        'textBox17
        '
        textBox17.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        textBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.958541393280029R), Telerik.Reporting.Drawing.Unit.Cm(1.4552083015441895R))
        textBox17.Name = "TextBox17"
        textBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.19577169418335R), Telerik.Reporting.Drawing.Unit.Cm(0.4099178910255432R))
        textBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        textBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        textBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        textBox17.Value = "= Fields.Mediador"
        '
        'textBox14
        '
        textBox14.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        textBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.958541393280029R), Telerik.Reporting.Drawing.Unit.Cm(2.434166669845581R))
        textBox14.Name = "TextBox14"
        textBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772171020508R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        textBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        textBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        textBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox14.Value = "= Fields.DataMediador"
        '
        'htmlTextBox2
        '
        htmlTextBox2.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        htmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.958541393280029R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        htmlTextBox2.Name = "HtmlTextBox2"
        htmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772171020508R), Telerik.Reporting.Drawing.Unit.Cm(0.29989826679229736R))
        htmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        htmlTextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        htmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        htmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        htmlTextBox2.Value = "Conferido"
        '
        'textBox13
        '
        textBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5556249618530273R), Telerik.Reporting.Drawing.Unit.Cm(2.434166669845581R))
        textBox13.Name = "TextBox13"
        textBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        textBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        textBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        textBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox13.Value = "= Fields.DataProfessor"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.134622097015381R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {htmlTextBox1, Me.Table1, textBox17, Me.txtFieldDiretor, Me.txtDataDiretor, Me.shapeDiretor, Me.HtmlTextBoxDiretor, textBox14, Me.Shape7, htmlTextBox2, textBox13})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = True
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Assinaturas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.1126723289489746R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.Panel1)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = htmlTextBox4
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, htmlTextBox4})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5556249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.Table1.Name = "Table1"
        tableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup6.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup6)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(1.6730839014053345R))
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape4, textBox21})
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(1.112672209739685R))
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5066012740135193R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape4.Style.LineColor = System.Drawing.Color.Black
        Me.Shape4.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtFieldDiretor
        '
        Me.txtFieldDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtFieldDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.255624771118164R), Telerik.Reporting.Drawing.Unit.Cm(1.4552083015441895R))
        Me.txtFieldDiretor.Name = "txtFieldDiretor"
        Me.txtFieldDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195773124694824R), Telerik.Reporting.Drawing.Unit.Cm(0.42309001088142395R))
        Me.txtFieldDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFieldDiretor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txtFieldDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFieldDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtFieldDiretor.Value = "= Fields.Diretor"
        '
        'txtDataDiretor
        '
        Me.txtDataDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtDataDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.255624771118164R), Telerik.Reporting.Drawing.Unit.Cm(2.434166669845581R))
        Me.txtDataDiretor.Name = "txtDataDiretor"
        Me.txtDataDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195773124694824R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        Me.txtDataDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataDiretor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDataDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataDiretor.Value = "= Fields.DataDiretor"
        '
        'shapeDiretor
        '
        Me.shapeDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.shapeDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.255624771118164R), Telerik.Reporting.Drawing.Unit.Cm(1.3229166269302368R))
        Me.shapeDiretor.Name = "shapeDiretor"
        Me.shapeDiretor.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.shapeDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.shapeDiretor.Style.LineColor = System.Drawing.Color.Black
        Me.shapeDiretor.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'HtmlTextBoxDiretor
        '
        Me.HtmlTextBoxDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.HtmlTextBoxDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.255624771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.HtmlTextBoxDiretor.Name = "HtmlTextBoxDiretor"
        Me.HtmlTextBoxDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195773124694824R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.HtmlTextBoxDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.HtmlTextBoxDiretor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.HtmlTextBoxDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBoxDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBoxDiretor.Value = "O(A) Diretor(a),"
        '
        'Shape7
        '
        Me.Shape7.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.958541393280029R), Telerik.Reporting.Drawing.Unit.Cm(1.3229166269302368R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.000100612640381R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3, Me.TextBox10})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5726011991500854R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(10.41654109954834R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8066298961639404R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5539255142211914R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6503021717071533R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R)))
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox167)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox6)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox8)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox12)
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox2)
        tableGroup8.Name = "group12"
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.Name = "group11"
        tableGroup7.ReportItem = Me.TextBox1
        tableGroup10.Name = "Group2"
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup9.ReportItem = Me.TextBox195
        tableGroup12.Name = "group2"
        tableGroup11.ChildGroups.Add(tableGroup12)
        tableGroup11.Name = "group1"
        tableGroup11.ReportItem = Me.TextBox4
        tableGroup2.Name = "group4"
        tableGroup13.ChildGroups.Add(tableGroup2)
        tableGroup13.Name = "group3"
        tableGroup13.ReportItem = Me.TextBox7
        tableGroup4.Name = "group8"
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.Name = "group7"
        tableGroup3.ReportItem = Me.TextBox11
        Me.Table3.ColumnGroups.Add(tableGroup7)
        Me.Table3.ColumnGroups.Add(tableGroup9)
        Me.Table3.ColumnGroups.Add(tableGroup11)
        Me.Table3.ColumnGroups.Add(tableGroup13)
        Me.Table3.ColumnGroups.Add(tableGroup3)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox167, Me.TextBox6, Me.TextBox8, Me.TextBox12, Me.TextBox2, Me.TextBox1, Me.TextBox195, Me.TextBox4, Me.TextBox7, Me.TextBox11})
        Me.Table3.KeepTogether = False
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table3.Name = "Table3"
        tableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup5.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(tableGroup5)
        Me.Table3.RowHeadersPrintOnEveryPage = False
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367R))
        Me.Table3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Table3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Table3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'formattingRule1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
        '
        'TextBox167
        '
        Me.TextBox167.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.41654109954834R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox167.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox167.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox167.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "= Fields.NomeAluno"
        '
        'TextBox6
        '
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8066297769546509R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "= Fields.HorasDadas"
        '
        'TextBox8
        '
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5539259910583496R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox8.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "= Fields.HorasAssistidas"
        '
        'TextBox12
        '
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6503024101257324R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox12.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "= Fields.Observacao"
        '
        'TextBox2
        '
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.572601318359375R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "= Fields.Numero"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.34969711303711R), Telerik.Reporting.Drawing.Unit.Cm(1.2001996040344238R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.634575843811035R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = " {Count(Fields.Numero)} aluno(s)"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.txtRelatorio, Me.txtTurma, Me.TextBox3, Me.txtDisciplina, Me.TextBox5, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtUCUFCD})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9138541221618652R))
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
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.467708110809326R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Black
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtRelatorio
        '
        Me.txtRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.txtRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.800200462341309R), Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R))
        Me.txtRelatorio.Name = "txtRelatorio"
        Me.txtRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.199597358703613R), Telerik.Reporting.Drawing.Unit.Cm(0.5487504005432129R))
        Me.txtRelatorio.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtRelatorio.Style.Color = System.Drawing.Color.White
        Me.txtRelatorio.Style.Font.Bold = True
        Me.txtRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtRelatorio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtRelatorio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRelatorio.Value = "Pauta de Avaliação por Unidade de Competência"
        '
        'txtTurma
        '
        Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R))
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5487504005432129R))
        Me.txtTurma.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTurma.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma.Style.Color = System.Drawing.Color.White
        Me.txtTurma.Style.Font.Bold = True
        Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTurma.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtTurma.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7996997833251953R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Área/Disciplina"
        '
        'txtDisciplina
        '
        Me.txtDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
        Me.txtDisciplina.Name = "txtDisciplina"
        Me.txtDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.184371948242188R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtDisciplina.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisciplina.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisciplina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisciplina.Style.Color = System.Drawing.Color.Black
        Me.txtDisciplina.Style.Font.Bold = False
        Me.txtDisciplina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDisciplina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisciplina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.600000381469727R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799799919128418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.White
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "UC/UFCD"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.None
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtUCUFCD
        '
        Me.txtUCUFCD.CanGrow = False
        Me.txtUCUFCD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(4.601437091827393R))
        Me.txtUCUFCD.Name = "txtUCUFCD"
        Me.txtUCUFCD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtUCUFCD.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtUCUFCD.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtUCUFCD.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtUCUFCD.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtUCUFCD.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtUCUFCD.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtUCUFCD.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1322917640209198R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0331854820251465R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {shape3, Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.pbLogoRodape, Me.TextBox80, Me.TextBox79, Me.TextBox78})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4331852197647095R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.txtNomeMod.Style.Font.Name = "Arial"
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9358935356140137R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.txtEmpresa.Style.Font.Name = "Arial"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4386018514633179R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Arial"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.885833740234375R), Telerik.Reporting.Drawing.Unit.Cm(0.4331852197647095R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.0500003099441528R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox80
        '
        Me.TextBox80.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4331852197647095R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4569826126098633R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.TextBox80.Style.Font.Name = "Arial"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Impresso em:"
        '
        'TextBox79
        '
        Me.TextBox79.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.860624313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.4331852197647095R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1193835735321045R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.TextBox79.Style.Font.Name = "Arial"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Now()"
        '
        'TextBox78
        '
        Me.TextBox78.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.860624313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.9888101816177368R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1193835735321045R), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687R))
        Me.TextBox78.Style.Font.Name = "Arial"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Now()"
        '
        'group1
        '
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EFA01"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
	Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents txtTurma As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Private WithEvents Table3 As Telerik.Reporting.Table
    Private WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox195 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents txtRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents txtUCUFCD As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Private WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents txtFieldDiretor As Telerik.Reporting.TextBox
    Private WithEvents txtDataDiretor As Telerik.Reporting.TextBox
    Private WithEvents shapeDiretor As Telerik.Reporting.Shape
    Friend WithEvents HtmlTextBoxDiretor As Telerik.Reporting.HtmlTextBox
    Private WithEvents Shape7 As Telerik.Reporting.Shape
End Class
