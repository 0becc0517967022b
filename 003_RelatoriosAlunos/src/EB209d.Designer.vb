Option Strict On
Option Explicit On

Namespace Relatorios.Alunos
Partial Class EB209d
  Inherits Telerik.Reporting.Report

  Private Sub InitializeComponent()
    Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
    Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
    Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
    Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
    Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
    Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Me.txtPeso4 = New Telerik.Reporting.TextBox()
    Me.TextBox3 = New Telerik.Reporting.TextBox()
    Me.TextBox2 = New Telerik.Reporting.TextBox()
    Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
    Me.Table1 = New Telerik.Reporting.Table()
    Me.TextBox7 = New Telerik.Reporting.TextBox()
    Me.TextBox10 = New Telerik.Reporting.TextBox()
    Me.TextBox9 = New Telerik.Reporting.TextBox()
    Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
    Me.txtAnoLetivoTurma = New Telerik.Reporting.TextBox()
    Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
    Me.txtNomeEscola = New Telerik.Reporting.TextBox()
    Me.Shape1 = New Telerik.Reporting.Shape()
    Me.Shape2 = New Telerik.Reporting.Shape()
    Me.txtTituloReport = New Telerik.Reporting.TextBox()
    Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
    Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
    Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
    Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
    Me.TextBox66 = New Telerik.Reporting.TextBox()
    Me.txtEmailEscola = New Telerik.Reporting.TextBox()
    Me.txtTelfEscola = New Telerik.Reporting.TextBox()
    Me.txtFaxEscola = New Telerik.Reporting.TextBox()
    Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'txtPeso4
    '
    Me.txtPeso4.Name = "txtPeso4"
    Me.txtPeso4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.600970268249512R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
    Me.txtPeso4.Style.BackgroundColor = System.Drawing.Color.Silver
    Me.txtPeso4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
    Me.txtPeso4.Style.BorderColor.Left = System.Drawing.Color.White
    Me.txtPeso4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.txtPeso4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
    Me.txtPeso4.Style.Color = System.Drawing.Color.Black
    Me.txtPeso4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txtPeso4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.txtPeso4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtPeso4.StyleName = ""
    Me.txtPeso4.Value = "Medidas"
    '
    'TextBox3
    '
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.238749980926514R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
    Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
    Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.Silver
    Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Silver
    Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.4000000953674316R)
    Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.TextBox3.StyleName = ""
    Me.TextBox3.Value = "= Fields.Nome"
    '
    'TextBox2
    '
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
    Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
    Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
    Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Silver
    Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.4000000953674316R)
    Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
    Me.TextBox2.StyleName = ""
    Me.TextBox2.Value = "= Fields.Numero"
    '
    'groupHeaderSection
    '
    Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R)
    Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
    Me.groupHeaderSection.KeepTogether = False
    Me.groupHeaderSection.Name = "groupHeaderSection"
    '
    'Table1
    '
    Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Linhas"))
    Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(10.600970268249512R)))
    Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5500001311302185R)))
    Me.Table1.Body.SetCellContent(0, 0, Me.TextBox7)
    TableGroup1.Name = "tableGroup2"
    TableGroup1.ReportItem = Me.txtPeso4
    Me.Table1.ColumnGroups.Add(TableGroup1)
    Me.Table1.Corner.SetCellContent(0, 0, Me.TextBox10)
    Me.Table1.Corner.SetCellContent(0, 1, Me.TextBox9)
    Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtPeso4, Me.TextBox10, Me.TextBox9, Me.TextBox2, Me.TextBox3})
    Me.Table1.KeepTogether = False
    Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
    Me.Table1.Name = "Table1"
    TableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
    TableGroup4.Name = "detailTableGroup"
    TableGroup3.ChildGroups.Add(TableGroup4)
    TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Nome"))
    TableGroup3.Name = "rowGroup1"
    TableGroup3.ReportItem = Me.TextBox3
    TableGroup3.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Nome", Telerik.Reporting.SortDirection.Asc))
    TableGroup2.ChildGroups.Add(TableGroup3)
    TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Numero"))
    TableGroup2.Name = "rowGroup"
    TableGroup2.ReportItem = Me.TextBox2
    TableGroup2.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Numero", Telerik.Reporting.SortDirection.Asc))
    Me.Table1.RowGroups.Add(TableGroup2)
    Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.966594696044922R), Telerik.Reporting.Drawing.Unit.Cm(1.1500000953674316R))
    Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
    Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    '
    'TextBox7
    '
    Me.TextBox7.Name = "TextBox7"
    Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.600970268249512R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
    Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
    Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
    Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Silver
    Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox7.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.4000000953674316R)
    Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
    Me.TextBox7.Value = "= Fields.Medida"
    '
    'TextBox10
    '
    Me.TextBox10.Name = "TextBox10"
    Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
    Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
    Me.TextBox10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
    Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.White
    Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox10.Style.Color = System.Drawing.Color.Black
    Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox10.Value = "N.º"
    '
    'TextBox9
    '
    Me.TextBox9.Name = "TextBox9"
    Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2387495040893555R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
    Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
    Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
    Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.White
    Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.White
    Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox9.Style.Color = System.Drawing.Color.Black
    Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox9.Value = "Nome"
    '
    'ReportHeaderSection1
    '
    Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.299999952316284R)
    Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAnoLetivoTurma, Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.txtTituloReport, Me.pbLogoEsquerda, Me.pbLogoDireita})
    Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
    '
    'txtAnoLetivoTurma
    '
    Me.txtAnoLetivoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
    Me.txtAnoLetivoTurma.Name = "txtAnoLetivoTurma"
    Me.txtAnoLetivoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.299799919128418R), Telerik.Reporting.Drawing.Unit.Cm(0.5931251049041748R))
    Me.txtAnoLetivoTurma.Style.BackgroundColor = System.Drawing.Color.Navy
    Me.txtAnoLetivoTurma.Style.Color = System.Drawing.Color.White
    Me.txtAnoLetivoTurma.Style.Font.Bold = True
    Me.txtAnoLetivoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.txtAnoLetivoTurma.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
    Me.txtAnoLetivoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.txtAnoLetivoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtAnoLetivoTurma.Value = ""
    '
    'pbLogoCentral
    '
    Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.10708325356245041R))
    Me.pbLogoCentral.Name = "pbLogoCentral"
    Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
    Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'txtNomeEscola
    '
    Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6945831775665283R))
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
    Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.197291612625122R))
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
    Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.329583168029785R))
    Me.Shape2.Name = "Shape2"
    Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
    Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.996875762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
    Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
    Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
    Me.Shape2.Style.Color = System.Drawing.Color.Silver
    Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
    '
    'txtTituloReport
    '
    Me.txtTituloReport.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
    Me.txtTituloReport.Name = "txtTituloReport"
    Me.txtTituloReport.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.694382667541504R), Telerik.Reporting.Drawing.Unit.Cm(0.5931251049041748R))
    Me.txtTituloReport.Style.BackgroundColor = System.Drawing.Color.Navy
    Me.txtTituloReport.Style.Color = System.Drawing.Color.White
    Me.txtTituloReport.Style.Font.Bold = True
    Me.txtTituloReport.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.txtTituloReport.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.txtTituloReport.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.txtTituloReport.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtTituloReport.Value = "Medidas de suporte à aprendizagem e à inclusão"
    '
    'pbLogoEsquerda
    '
    Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.10708325356245041R))
    Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
    Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
    Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'pbLogoDireita
    '
    Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.10708325356245041R))
    Me.pbLogoDireita.Name = "pbLogoDireita"
    Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
    Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'PageFooterSection1
    '
    Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3677080869674683R)
    Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtIDRelatorio, Me.TextBox66, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtMoradaEscola})
    Me.PageFooterSection1.Name = "PageFooterSection1"
    Me.PageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
    Me.PageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    '
    'txtIDRelatorio
    '
    Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.12673541903495789R))
    Me.txtIDRelatorio.Name = "txtIDRelatorio"
    Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9950010776519775R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
    Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtIDRelatorio.Value = ""
    '
    'TextBox66
    '
    Me.TextBox66.Format = "{0:d}"
    Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.8960714936256409R))
    Me.TextBox66.Name = "TextBox66"
    Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.769999980926514R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.TextBox66.Style.Color = System.Drawing.Color.Gray
    Me.TextBox66.Style.Font.Bold = False
    Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox66.Value = "Impresso em: {Now()}"
    '
    'txtEmailEscola
    '
    Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.493650436401367R), Telerik.Reporting.Drawing.Unit.Cm(0.8960714936256409R))
    Me.txtEmailEscola.Name = "txtEmailEscola"
    Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
    Me.txtEmailEscola.Style.Font.Bold = False
    Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtEmailEscola.Value = ""
    '
    'txtTelfEscola
    '
    Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.03887367248535R), Telerik.Reporting.Drawing.Unit.Cm(0.12673541903495789R))
    Me.txtTelfEscola.Name = "txtTelfEscola"
    Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9547746181488037R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
    Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtTelfEscola.Value = ""
    '
    'txtFaxEscola
    '
    Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.038875579833984R), Telerik.Reporting.Drawing.Unit.Cm(0.5269359350204468R))
    Me.txtFaxEscola.Name = "txtFaxEscola"
    Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.954772472381592R), Telerik.Reporting.Drawing.Unit.Cm(0.3689351975917816R))
    Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
    Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtFaxEscola.Value = ""
    '
    'txtMoradaEscola
    '
    Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
    Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0216596126556396R), Telerik.Reporting.Drawing.Unit.Cm(0.12673541903495789R))
    Me.txtMoradaEscola.Name = "txtMoradaEscola"
    Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.998879432678223R), Telerik.Reporting.Drawing.Unit.Cm(0.7691362500190735R))
    Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
    Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
    Me.txtMoradaEscola.Value = ""
    '
    'EB209d
    '
    Group1.GroupHeader = Me.groupHeaderSection
    Group1.Name = "group"
    Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
    Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.ReportHeaderSection1, Me.PageFooterSection1})
    Me.Name = "EB209"
    Me.PageSettings.Landscape = False
    Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
    StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
    StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
    Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
    Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
  Friend WithEvents txtAnoLetivoTurma As Telerik.Reporting.TextBox
  Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
  Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
  Friend WithEvents Shape1 As Telerik.Reporting.Shape
  Friend WithEvents Shape2 As Telerik.Reporting.Shape
  Friend WithEvents txtTituloReport As Telerik.Reporting.TextBox
  Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
  Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
  Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
  Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
  Private WithEvents TextBox66 As Telerik.Reporting.TextBox
  Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
  Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
  Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox
  Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
  Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
  Friend WithEvents Table1 As Telerik.Reporting.Table
  Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
  Friend WithEvents txtPeso4 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
End Class
End Namespace
