Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim rowGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        
        '
        'tableGroup
        '
        tableGroup.Name = "tableGroup"
        '
        'group70
        '
        group70.Name = "group70"
        '
        'group71
        '
        group71.Name = "group71"
        '
        'group72
        '
        group72.Name = "group72"
        '
        'group59
        '
        group59.Name = "group59"
        '
        'group46
        '
        group46.Name = "group46"
        '
        'group47
        '
        group47.Name = "group47"
        '
        'group76
        '
        group76.Name = "group76"
        '
        'group77
        '
        group77.Name = "group77"
        '
        'group78
        '
        group78.Name = "group78"
        '
        'group79
        '
        group79.Name = "group79"
        '
        'group80
        '
        group80.Name = "group80"
        '
        'group81
        '
        group81.Name = "group81"
        '
        'group54
        '
        group54.Name = "group54"
        '
        'group1
        '
        group1.Name = "group1"
        '
        'group2
        '
        group2.Name = "group2"
        '
        'group3
        '
        group3.Name = "group3"
        '
        'group4
        '
        group4.Name = "group4"
        '
        'group5
        '
        group5.Name = "group5"
        '
        'group6
        '
        group6.Name = "group6"
        '
        'group7
        '
        group7.Name = "group7"
        '
        'group8
        '
        group8.Name = "group8"
        '
        'group9
        '
        group9.Name = "group9"
        '
        'group10
        '
        group10.Name = "group10"
        '
        'group
        '
        group.Name = "group"
        '
        'Table1
        '
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(group70)
        Me.Table1.ColumnGroups.Add(group71)
        Me.Table1.ColumnGroups.Add(group72)
        Me.Table1.ColumnGroups.Add(group59)
        Me.Table1.ColumnGroups.Add(group46)
        Me.Table1.ColumnGroups.Add(group47)
        Me.Table1.ColumnGroups.Add(group76)
        Me.Table1.ColumnGroups.Add(group77)
        Me.Table1.ColumnGroups.Add(group78)
        Me.Table1.ColumnGroups.Add(group79)
        Me.Table1.ColumnGroups.Add(group80)
        Me.Table1.ColumnGroups.Add(group81)
        Me.Table1.ColumnGroups.Add(group54)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnGroups.Add(group)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.TextBox42, Me.TextBox45, Me.TextBox47, Me.TextBox49, Me.TextBox51, Me.TextBox53, Me.TextBox55, Me.TextBox57, Me.TextBox59, Me.TextBox61, Me.TextBox63, Me.TextBox65, Me.TextBox67, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox27, Me.TextBox38})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9999997615814209R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        rowGroup.ChildGroups.Add(detailTableGroup)
        rowGroup.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Componente"))
        rowGroup.GroupKeepTogether = True
        rowGroup.Name = "rowGroup"
        rowGroup.ReportItem = Me.TextBox38
        Me.Table1.RowGroups.Add(rowGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699850082397461R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.Table1.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.809179782867432R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "=Fields.Disciplina"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        Me.TextBox42.Value = "=Fields.Ano1_2p"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = "=Fields.Ano1_1p"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.TextWrap = True
        Me.TextBox47.Value = "=Fields.Ano1_3p"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = "=Fields.Ano1_faltas"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "=Fields.Ano1_cif"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "=Fields.Ano1_1f"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "=Fields.Ano1_2f"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "=Fields.Ano1_cfd"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "=Fields.Ano2_1p"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = "=Fields.Ano2_2p"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "=Fields.Ano2_3p"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "=Fields.Ano2_faltas"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6275195479393005R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "=Fields.Ano2_cif"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox182.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.StyleName = ""
        Me.TextBox182.Value = "=Fields.Ano2_1f"
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox183.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.StyleName = ""
        Me.TextBox183.Value = "=Fields.Ano2_2f"
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox184.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox184.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.StyleName = ""
        Me.TextBox184.Value = "=Fields.Ano2_cfd"
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.StyleName = ""
        Me.TextBox185.Value = "=Fields.Ano3_1p"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.StyleName = ""
        Me.TextBox186.Value = "=Fields.Ano3_2p"
        '
        'TextBox187
        '
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.StyleName = ""
        Me.TextBox187.Value = "=Fields.Ano3_3p"
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox188.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.StyleName = ""
        Me.TextBox188.Value = "=Fields.Ano3_faltas"
        '
        'TextBox189
        '
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox189.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.StyleName = ""
        Me.TextBox189.Value = "=Fields.Ano3_cif"
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.StyleName = ""
        Me.TextBox190.Value = "=Fields.Ano3_1f"
        '
        'TextBox191
        '
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox191.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.StyleName = ""
        Me.TextBox191.Value = "=Fields.Ano3_2f"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62275612354278564R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "=Fields.Ano3_cfd"
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.Panel5, Me.TextBox3, Me.Panel1, Me.Panel3})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.736049652099609R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.9982917308807373R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8093070983886719R), Telerik.Reporting.Drawing.Unit.Cm(0.99799126386642456R))
        Me.TextBox39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox39.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox39.Value = "DISCIPLINAS"
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox120, Me.TextBox124, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox131, Me.TextBox139, Me.TextBox140, Me.TextBox145, Me.TextBox1, Me.TextBox2})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3095064163208008R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Panel5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.Panel5.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'TextBox120
        '
        Me.TextBox120.CanGrow = False
        Me.TextBox120.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1299009323120117R), Telerik.Reporting.Drawing.Unit.Cm(0.99799138307571411R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox120.Style.Font.Underline = False
        Me.TextBox120.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox120.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox120.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = "Ano Letivo  {IsNull(Fields.Ano1_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano1_Ano,""___º"")} Ano " & _
            "   Turma {IsNull(Fields.Ano1_Turma,""_____"")}"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox124.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox124.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox124.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox126
        '
        Me.TextBox126.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.980070173740387R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98013001680374146R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "2.º P"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox127.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "3.º P"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9798700213432312R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox128.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "1.º P"
        '
        'TextBox131
        '
        Me.TextBox131.Angle = 270R
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.9982917904853821R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62639224529266357R), Telerik.Reporting.Drawing.Unit.Cm(1.0017082691192627R))
    End Sub
End Class
End Namespace
