Imports MilaLia.Core

Namespace Relatorios.Alunos
''' <summary>
''' One A4 portrait page flow. All rows reach the table through a group keyed on Today(), so they
''' form a single group and the table prints once, with the detail section hidden.
''' </summary>
Public Class EB200
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds a Telerik report that lists students with overdue vaccines. The constructor lays out
    ''' the page, calls Utils.SetDadosComuns on it, and writes the caller's report id, school year
    ''' and date. It then binds the list of Formula rows as the report's DataSource. Table2 reads
    ''' those rows through its group header and prints them under a school-logo header and above a
    ''' footer showing the print time and page count.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Shape5 As Telerik.Reporting.Shape
    Friend WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Row groups nest NumProcesso → NomeAluno → Turma → detail. Each student therefore gets one
    ''' merged cell for the process number, name and class. The vaccine and next-dose columns repeat
    ''' beside that cell.
    ''' </summary>
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.TextBox16 = New Telerik.Reporting.TextBox
        Me.TextBox15 = New Telerik.Reporting.TextBox
        Me.TextBox14 = New Telerik.Reporting.TextBox
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.txtTitulo = New Telerik.Reporting.TextBox
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection
        Me.Table2 = New Telerik.Reporting.Table
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.TextBox13 = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox
        Me.TextBox66 = New Telerik.Reporting.TextBox
        Me.txtEmailEscola = New Telerik.Reporting.TextBox
        Me.txtTelfEscola = New Telerik.Reporting.TextBox
        Me.txtFaxEscola = New Telerik.Reporting.TextBox
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.Shape5 = New Telerik.Reporting.Shape
        Me.Shape4 = New Telerik.Reporting.Shape
        Dim Shape2 As Telerik.Reporting.Shape = New Telerik.Reporting.Shape()
        Dim TextBox12 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Shape2
        '
        Shape2.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.12541520595550537R))
        Shape2.Name = "Shape2"
        Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.984901428222656R), Telerik.Reporting.Drawing.Unit.Cm(0.1899999976158142R))
        Shape2.Stretch = True
        '
        'TextBox12
        '
        TextBox12.Name = "TextBox12"
        TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.160173416137695R), Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R))
        TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox12.Style.BorderColor.Left = System.Drawing.Color.White
        TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox12.Style.Color = System.Drawing.Color.Navy
        TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox12.Value = "Nome do aluno"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.694289207458496R), Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "Vacina"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8768998384475708R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "Próxima dose"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.907203435897827R), Telerik.Reporting.Drawing.Unit.Cm(0.6381250619888306R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "= Fields.Turma"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.160173416137695R), Telerik.Reporting.Drawing.Unit.Cm(0.6381250619888306R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "= Fields.NomeAluno"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3349761962890625R), Telerik.Reporting.Drawing.Unit.Cm(0.6381251215934753R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "= Fields.NumProcesso"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10999999940395355R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtAnoLetivo})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = False
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.995201349258423R), Telerik.Reporting.Drawing.Unit.Cm(0.09999995678663254R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.978341102600098R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtTitulo.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTitulo.Style.Color = System.Drawing.Color.White
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "ALUNOS COM VACINAS QUE NÃO ESTÃO EM DIA A"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.09999995678663254R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.994901180267334R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtAnoLetivo.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.White
        Me.txtAnoLetivo.Style.Font.Bold = True
        Me.txtAnoLetivo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.300000548362732R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.694289207458496R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8769004344940186R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6381251215934753R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox5)
        TableGroup12.Name = "group2"
        TableGroup12.ReportItem = Me.TextBox6
        TableGroup13.Name = "group3"
        TableGroup13.ReportItem = Me.TextBox8
        Me.Table2.ColumnGroups.Add(TableGroup12)
        Me.Table2.ColumnGroups.Add(TableGroup13)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Corner.SetCellContent(0, 0, Me.TextBox11)
        Me.Table2.Corner.SetCellContent(0, 1, TextBox12)
        Me.Table2.Corner.SetCellContent(0, 2, Me.TextBox13)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.TextBox11, TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16})
        Me.Table2.KeepTogether = True
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.013228358700871468R), Telerik.Reporting.Drawing.Unit.Cm(6.055831818230217E-07R))
        Me.Table2.Name = "Table2"
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup8.Name = "detailTableGroup"
        TableGroup9.ChildGroups.Add(TableGroup8)
        TableGroup9.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Turma"))
        TableGroup9.Name = "turma"
        TableGroup9.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Turma", Telerik.Reporting.SortDirection.Asc))
        TableGroup10.ChildGroups.Add(TableGroup9)
        TableGroup10.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup10.Name = "nomeAluno"
        TableGroup11.ChildGroups.Add(TableGroup10)
        TableGroup11.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Turma"))
        TableGroup11.Name = "turma1"
        TableGroup11.ReportItem = Me.TextBox16
        TableGroup11.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Turma", Telerik.Reporting.SortDirection.Asc))
        TableGroup1.ChildGroups.Add(TableGroup11)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.NomeAluno"))
        TableGroup1.Name = "nomeAluno1"
        TableGroup1.ReportItem = Me.TextBox15
        TableGroup1.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.NomeAluno", Telerik.Reporting.SortDirection.Asc))
        TableGroup2.ChildGroups.Add(TableGroup1)
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.NumProcesso"))
        TableGroup2.Name = "numProcesso"
        TableGroup2.ReportItem = Me.TextBox14
        TableGroup2.Sortings.Add(New Telerik.Reporting.Sorting("=Fields.IdAno", Telerik.Reporting.SortDirection.Asc))
        TableGroup2.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Turma", Telerik.Reporting.SortDirection.Asc))
        TableGroup2.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.NumProcesso", Telerik.Reporting.SortDirection.Asc))
        Me.Table2.RowGroups.Add(TableGroup2)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.973543167114258R), Telerik.Reporting.Drawing.Unit.Cm(1.238124966621399R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.694289207458496R), Telerik.Reporting.Drawing.Unit.Cm(0.6381250619888306R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox2.StyleName = ""
        Me.TextBox2.Value = "= Fields.DescricaoVacina"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8768998384475708R), Telerik.Reporting.Drawing.Unit.Cm(0.6381251215934753R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "= Fields.ProximaDose"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3349761962890625R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Processo"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.907203435897827R), Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "Turma"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1322917640209198R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Shape2, Me.txtIDRelatorio, Me.TextBox66, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtMoradaEscola, Me.TextBox1})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0049988869577646255R), Telerik.Reporting.Drawing.Unit.Cm(0.3954148292541504R))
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
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.004998888820409775R), Telerik.Reporting.Drawing.Unit.Cm(1.195414423942566R))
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
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.473541259765625R), Telerik.Reporting.Drawing.Unit.Cm(1.195615291595459R))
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
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.040000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0.3954148292541504R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9598991870880127R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.040000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0.8264795541763306R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9598991870880127R), Telerik.Reporting.Drawing.Unit.Cm(0.3689351975917816R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.000200033187866R), Telerik.Reporting.Drawing.Unit.Cm(0.3954148292541504R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.009699821472168R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.007549285888672R), Telerik.Reporting.Drawing.Unit.Cm(1.1954140663146973R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9950010776519775R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Gray
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= PageNumber + '/' + PageCount"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoCentral, Me.pbLogoDireita, Me.txtNomeEscola, Me.Shape5, Me.Shape4})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8025497198104858R), Telerik.Reporting.Drawing.Unit.Cm(-3.1540789535711156E-08R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.402549743652344R), Telerik.Reporting.Drawing.Unit.Cm(-3.1540789535711156E-08R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.402548789978027R), Telerik.Reporting.Drawing.Unit.Cm(-3.1540789535711156E-08R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.002549908822402358R), Telerik.Reporting.Drawing.Unit.Cm(1.6602004766464233R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99489974975586R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Style.Visible = True
        Me.txtNomeEscola.Value = ""
        '
        'Shape5
        '
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.002650033449754119R), Telerik.Reporting.Drawing.Unit.Cm(2.200200080871582R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99479866027832R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape5.Stretch = False
        Me.Shape5.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape5.Style.Color = System.Drawing.Color.Navy
        Me.Shape5.Style.Font.Bold = False
        Me.Shape5.Style.LineColor = System.Drawing.Color.Navy
        Me.Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.Shape5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0025499104522168636R), Telerik.Reporting.Drawing.Unit.Cm(2.3326916694641113R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99489974975586R), Telerik.Reporting.Drawing.Unit.Cm(0.1995999664068222R))
        Me.Shape4.Stretch = False
        Me.Shape4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape4.Style.Color = System.Drawing.Color.Silver
        Me.Shape4.Style.Font.Bold = False
        Me.Shape4.Style.LineColor = System.Drawing.Color.Silver
        Me.Shape4.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Shape4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'group
        '
        group2.GroupFooter = Me.groupFooterSection
        group2.GroupHeader = Me.groupHeaderSection
        group2.Name = "group"
        '
        'Group1
        '
        group3.GroupFooter = Me.groupFooterSection1
        group3.GroupHeader = Me.groupHeaderSection1
        group3.Groupings.Add(New Telerik.Reporting.Grouping("= Today()"))
        group3.Name = "group1"
        '
        'EB200
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group2, group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "EB200"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' dadosFixos is dereferenced for three properties, so it must not be Nothing.
    ''' </summary>
    Public Sub New(ByVal dadosFixos As Info, ByVal dados As List(Of Formula))

        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' Both text boxes start empty in the layout, and this is the only place they are filled.
        Me.txtIDRelatorio.Value = dadosFixos.IdRelatorio
        Me.txtAnoLetivo.Value = dadosFixos.AnoLetivo

        ' The designer title ends in "A" ("as of"), so the date supplied by the caller is appended
        ' after one space. This must run exactly once, after InitializeComponent; a second call
        ' would append the date again.
        Me.txtTitulo.Value = Me.txtTitulo.Value.Trim & " " & dadosFixos.Data

        ' Each Fields.* expression in Table2 must match a Formula property name. A misspelt
        ' property leaves its column unfilled.
        Me.DataSource = dados
    End Sub

    ''' <summary>
    ''' The values are shown exactly as given. The date is not formatted here, so the caller must
    ''' pass Data already formatted.
    ''' </summary>
    Public Class Info
        Public Property AnoLetivo As String
        Public Property Data As String
        Public Property IdRelatorio As String
    End Class

    ''' <summary>
    ''' One row per overdue vaccine. Rows with the same NumProcesso merge into one student cell,
    ''' with each vaccine and its next dose listed beside it.
    ''' </summary>
    Public Class Formula
        ''' <summary>
        ''' NumProcesso is a String, so its sort is textual. With equal IdAno and Turma, "10" sorts
        ''' before "9".
        ''' </summary>
        Public Property NumProcesso As String
        Public Property NomeAluno As String
        Public Property Turma As String
        Public Property ProximaDose As String
        Public Property DescricaoVacina As String
        Public Property UltimaDose As String
        ''' <summary>
        ''' This is the first sort key for student rows, ahead of Turma and NumProcesso.
        ''' </summary>
        Public Property IdAno As Integer

    End Class
End Class
End Namespace
