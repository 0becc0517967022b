Namespace Relatorios.Alunos.S23a
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim rowGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox31.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox31.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox31.Value = " "
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.440499305725098R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49959897994995117R))
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox32.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = " "
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.44050121307373R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox33.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=Fields.Ano2_SituacaoFinalAluno"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.57079315185547R), Telerik.Reporting.Drawing.Unit.Cm(0.0004010306438431144R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "=Fields.Ano3_SituacaoFinalAluno"
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.Visible = False
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(4.510200500488281R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCurso2, Me.Panel9})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.groupHeaderSection2.Style.Visible = False
        '
        'txtCurso2
        '
        Me.txtCurso2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtCurso2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCurso2.Name = "txtCurso2"
        Me.txtCurso2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCurso2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtCurso2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtCurso2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCurso2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.txtCurso2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.txtCurso2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtCurso2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCurso2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCurso2.Value = "=Fields.NomeCursoCompleto"
        '
        'Panel9
        '
        Me.Panel9.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox92, Me.Panel11})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(3.9102001190185547R))
        Me.Panel9.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox92
        '
        Me.TextBox92.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox92.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox92.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox92.Style.Font.Bold = True
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "Avaliação"
        '
        'Panel11
        '
        Me.Panel11.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Panel12, Me.Panel16})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(3.460200071334839R))
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.809174060821533R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990057945251R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990057945251R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990057945251R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6299996376037598R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6200008392333984R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990057945251R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990057945251R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6275193095207214R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6199999451637268R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800002574920654R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800002574920654R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800002574920654R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800002574920654R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6300003528594971R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799995422363281R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6227565407752991R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox93)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox94)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox95)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox96)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox97)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox98)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox99)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox100)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox101)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox102)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox103)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox104)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox105)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox106)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox107)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox108)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox109)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox110)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox111)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox112)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox113)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox114)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox116)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox117)
        tableGroup.Name = "tableGroup"
        group70.Name = "group70"
        group71.Name = "group71"
        group72.Name = "group72"
        group59.Name = "group59"
        group46.Name = "group46"
        group47.Name = "group47"
        group76.Name = "group76"
        group77.Name = "group77"
        group78.Name = "group78"
        group79.Name = "group79"
        group80.Name = "group80"
        group81.Name = "group81"
        group54.Name = "group54"
        group1.Name = "group1"
        group2.Name = "group2"
        group3.Name = "group3"
        group4.Name = "group4"
        group5.Name = "group5"
        group6.Name = "group6"
        group7.Name = "group7"
        group8.Name = "group8"
        group9.Name = "group9"
        group10.Name = "group10"
        group.Name = "group"
        Me.Table2.ColumnGroups.Add(tableGroup)
        Me.Table2.ColumnGroups.Add(group70)
        Me.Table2.ColumnGroups.Add(group71)
        Me.Table2.ColumnGroups.Add(group72)
        Me.Table2.ColumnGroups.Add(group59)
        Me.Table2.ColumnGroups.Add(group46)
        Me.Table2.ColumnGroups.Add(group47)
        Me.Table2.ColumnGroups.Add(group76)
        Me.Table2.ColumnGroups.Add(group77)
        Me.Table2.ColumnGroups.Add(group78)
        Me.Table2.ColumnGroups.Add(group79)
        Me.Table2.ColumnGroups.Add(group80)
        Me.Table2.ColumnGroups.Add(group81)
        Me.Table2.ColumnGroups.Add(group54)
        Me.Table2.ColumnGroups.Add(group1)
        Me.Table2.ColumnGroups.Add(group2)
        Me.Table2.ColumnGroups.Add(group3)
        Me.Table2.ColumnGroups.Add(group4)
        Me.Table2.ColumnGroups.Add(group5)
        Me.Table2.ColumnGroups.Add(group6)
        Me.Table2.ColumnGroups.Add(group7)
        Me.Table2.ColumnGroups.Add(group8)
        Me.Table2.ColumnGroups.Add(group9)
        Me.Table2.ColumnGroups.Add(group10)
        Me.Table2.ColumnGroups.Add(group)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
        Me.Table2.Name = "Table2"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        rowGroup.ChildGroups.Add(detailTableGroup)
        rowGroup.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Componente"))
        rowGroup.GroupKeepTogether = True
        rowGroup.Name = "rowGroup"
        rowGroup.ReportItem = Me.TextBox118
        Me.Table2.RowGroups.Add(rowGroup)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.69985008239746R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.Table2.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.809179782867432R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "=Fields.Disciplina"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.StyleName = ""
        Me.TextBox94.Value = "=Fields.Ano4_2p"
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.StyleName = ""
        Me.TextBox95.Value = "=Fields.Ano4_1p"
        '
        'TextBox96
        '
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.StyleName = ""
        Me.TextBox96.TextWrap = True
        Me.TextBox96.Value = "=Fields.Ano4_3p"
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.StyleName = ""
        Me.TextBox97.Value = "=Fields.Ano4_faltas"
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox98.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.StyleName = ""
        Me.TextBox98.Value = "=Fields.Ano4_cif"
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox99.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.StyleName = ""
        Me.TextBox99.Value = "=Fields.Ano4_1f"
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.StyleName = ""
        Me.TextBox100.Value = "=Fields.Ano4_2f"
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.StyleName = ""
        Me.TextBox101.Value = "=Fields.Ano4_cfd"
        '
        'TextBox102
        '
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.StyleName = ""
        Me.TextBox102.Value = "=Fields.Ano5_1p"
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.StyleName = ""
        Me.TextBox103.Value = "=Fields.Ano5_2p"
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.StyleName = ""
        Me.TextBox104.Value = "=Fields.Ano5_3p"
        '
        'TextBox105
        '
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox105.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.StyleName = ""
        Me.TextBox105.Value = "=Fields.Ano5_faltas"
        '
        'TextBox106
        '
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6275195479393005R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox106.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.StyleName = ""
        Me.TextBox106.Value = "=Fields.Ano5_cif"
        '
        'TextBox107
        '
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.StyleName = ""
        Me.TextBox107.Value = "=Fields.Ano5_1f"
        '
        'TextBox108
        '
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.StyleName = ""
        Me.TextBox108.Value = "=Fields.Ano5_2f"
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6199999451637268R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.StyleName = ""
        Me.TextBox109.Value = "=Fields.Ano5_cfd"
        '
        'TextBox110
        '
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = "=Fields.Ano6_1p"
        '
        'TextBox111
        '
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
    End Sub

End Class
End Namespace
