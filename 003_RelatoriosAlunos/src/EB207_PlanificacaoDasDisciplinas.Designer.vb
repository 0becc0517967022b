Namespace Relatorios.Alunos
Partial Class EB207_PlanificacaoDasDisciplinas
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtAnoLetivoTurma = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8795926570892334R), Telerik.Reporting.Drawing.Unit.Cm(0.5556251406669617R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Ordem de lecionação"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.790326118469238R), Telerik.Reporting.Drawing.Unit.Cm(0.5556251406669617R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Conteúdo programático"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.33008074760437R), Telerik.Reporting.Drawing.Unit.Cm(0.5556251406669617R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "N.º de tempos a lecionar"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8535067439079285R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.29788151383399963R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.5556252002716064R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.Disciplina"
        '
        'groupHeaderSection
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.Modulo = """", true, false)", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule1.Style.Visible = False
        Me.groupHeaderSection.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5557252764701843R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.5556252002716064R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Modulo"
        '
        'groupHeaderSection2
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= IIF(Fields.TemPlanificacoes, true, false)", Telerik.Reporting.FilterOperator.Equal, "false"))
        FormattingRule2.Style.Visible = False
        Me.groupHeaderSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4410722255706787R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Planificacoes"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.8795926570892334R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(12.790326118469238R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.330080986022949R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5027082562446594R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.38263875246047974R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox6)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox7)
        Me.Table1.Body.SetCellContent(1, 1, Me.TextBox8)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox9)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox1
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.TextBox3
        TableGroup3.Name = "tableGroup2"
        TableGroup3.ReportItem = Me.TextBox5
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox1, Me.TextBox3, Me.TextBox5})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup4.Name = "detailTableGroup"
        TableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.OrdemDeLecionacao", Telerik.Reporting.SortDirection.Asc))
        TableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("= ReportItem.DataObject.Disciplina"))
        TableGroup5.Name = "rowGroup"
        TableGroup5.Sortings.Add(New Telerik.Reporting.Sorting("= ReportItem.DataObject.Disciplina", Telerik.Reporting.SortDirection.Asc))
        Me.Table1.RowGroups.Add(TableGroup4)
        Me.Table1.RowGroups.Add(TableGroup5)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.440972089767456R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8795926570892334R), Telerik.Reporting.Drawing.Unit.Cm(0.5027081966400146R))
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.OrdemDeLecionacao"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.790326118469238R), Telerik.Reporting.Drawing.Unit.Cm(0.5027081966400146R))
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.ConteudoProgramatico"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.33008074760437R), Telerik.Reporting.Drawing.Unit.Cm(0.5027081966400146R))
        Me.TextBox6.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.NumeroTemposALecionar"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8795926570892334R), Telerik.Reporting.Drawing.Unit.Cm(0.38263875246047974R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.790326118469238R), Telerik.Reporting.Drawing.Unit.Cm(0.38263875246047974R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "Total"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.33008074760437R), Telerik.Reporting.Drawing.Unit.Cm(0.38263875246047974R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "= SUM(Fields.NumeroTemposALecionar)"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.TextBox12, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtAnoLetivoTurma})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.602083206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031248091254383326R), Telerik.Reporting.Drawing.Unit.Cm(1.8874998092651367R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.996675491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031248091254383326R), Telerik.Reporting.Drawing.Unit.Cm(2.3902080059051514R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.996875762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031248091254383326R), Telerik.Reporting.Drawing.Unit.Cm(2.5224997997283936R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.996875762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.892916440963745R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.499801158905029R), Telerik.Reporting.Drawing.Unit.Cm(0.5931251049041748R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox12.Style.Color = System.Drawing.Color.White
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Planificação das disciplinas"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.766874313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtAnoLetivoTurma
        '
        Me.txtAnoLetivoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031248091254383326R), Telerik.Reporting.Drawing.Unit.Cm(2.892916440963745R))
        Me.txtAnoLetivoTurma.Name = "txtAnoLetivoTurma"
        Me.txtAnoLetivoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.496673583984375R), Telerik.Reporting.Drawing.Unit.Cm(0.5931251049041748R))
        Me.txtAnoLetivoTurma.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtAnoLetivoTurma.Style.Color = System.Drawing.Color.White
        Me.txtAnoLetivoTurma.Style.Font.Bold = True
        Me.txtAnoLetivoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtAnoLetivoTurma.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.txtAnoLetivoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAnoLetivoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoTurma.Value = ""
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4630292654037476R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtIDRelatorio, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.TextBox66, Me.TextBox164})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.PageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.16302944719791412R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9997997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.16302944719791412R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.975317001342773R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.9832377433776855R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.5830377340316772R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.975516319274902R), Telerik.Reporting.Drawing.Unit.Cm(0.16302944719791412R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.024582862854004R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9832377433776855R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.481250286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.9832377433776855R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'EB207_PlanificacaoDasDisciplinas
        '
        Group1.GroupHeader = Me.groupHeaderSection1
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Disciplina"))
        Group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Group1.Name = "group"
        Group2.GroupHeader = Me.groupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Modulo"))
        Group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Group2.Name = "group1"
        Group3.GroupHeader = Me.groupHeaderSection2
        Group3.Name = "group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupHeaderSection, Me.groupHeaderSection2, Me.ReportHeaderSection1, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.Name = "Subreport_PlanificacoesDasDisciplinas"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.000099182128906R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoLetivoTurma As Telerik.Reporting.TextBox
End Class
End Namespace
