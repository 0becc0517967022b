Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart10()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'Table4
        '
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox328)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox329)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox330)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox331)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox332)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox333)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox334)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox335)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox336)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox337)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox338)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox339)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox340)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox341)
        group24.Name = "tableGroup"
        group25.Name = "group70"
        group26.Name = "group71"
        group27.Name = "group72"
        group28.Name = "group59"
        group29.Name = "group46"
        group30.Name = "group47"
        group31.Name = "group76"
        group32.Name = "group77"
        group33.Name = "group78"
        group34.Name = "group79"
        group35.Name = "group80"
        group36.Name = "group81"
        group37.Name = "group54"
        group38.Name = "group1"
        group39.Name = "group2"
        group40.Name = "group3"
        Me.Table4.ColumnGroups.Add(group24)
        Me.Table4.ColumnGroups.Add(group25)
        Me.Table4.ColumnGroups.Add(group26)
        Me.Table4.ColumnGroups.Add(group27)
        Me.Table4.ColumnGroups.Add(group28)
        Me.Table4.ColumnGroups.Add(group29)
        Me.Table4.ColumnGroups.Add(group30)
        Me.Table4.ColumnGroups.Add(group31)
        Me.Table4.ColumnGroups.Add(group32)
        Me.Table4.ColumnGroups.Add(group33)
        Me.Table4.ColumnGroups.Add(group34)
        Me.Table4.ColumnGroups.Add(group35)
        Me.Table4.ColumnGroups.Add(group36)
        Me.Table4.ColumnGroups.Add(group37)
        Me.Table4.ColumnGroups.Add(group38)
        Me.Table4.ColumnGroups.Add(group39)
        Me.Table4.ColumnGroups.Add(group40)
        Me.Table4.ColumnHeadersPrintOnEveryPage = True
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox325, Me.TextBox326, Me.TextBox327, Me.TextBox328, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337, Me.TextBox338, Me.TextBox339, Me.TextBox340, Me.TextBox341, Me.TextBox289})
        Me.Table4.KeepTogether = False
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0510044097900391R))
        Me.Table4.Name = "Table4"
        detailTableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup3.Name = "detailTableGroup"
        group41.ChildGroups.Add(detailTableGroup3)
        group41.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Componente"))
        group41.GroupKeepTogether = True
        group41.Name = "rowGroup"
        group41.ReportItem = Me.TextBox289
        Me.Table4.RowGroups.Add(group41)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.567090988159179R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.Table4.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'TextBox325
        '
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8091797828674316R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox325.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox325.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox325.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox325.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox325.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "=Fields.Disciplina"
        '
        'TextBox326
        '
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox326.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox326.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.StyleName = ""
        Me.TextBox326.Value = "=Fields.Ano4_2p"
        '
        'TextBox327
        '
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox327.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox327.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox327.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox327.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox327.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.StyleName = ""
        Me.TextBox327.Value = "=Fields.Ano4_1p"
        '
        'TextBox328
        '
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox328.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.StyleName = ""
        Me.TextBox328.TextWrap = True
        Me.TextBox328.Value = "=Fields.Ano4_3p"
        '
        'TextBox329
        '
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox329.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox329.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox329.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox329.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.StyleName = ""
        Me.TextBox329.Value = "=Fields.Ano4_faltas"
        '
        'TextBox330
        '
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox330.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox330.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.StyleName = ""
        Me.TextBox330.Value = "=Fields.Ano4_cif"
        '
        'TextBox331
        '
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox331.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox331.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.StyleName = ""
        Me.TextBox331.Value = "=Fields.Ano4_1f"
        '
        'TextBox332
        '
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox332.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.StyleName = ""
        Me.TextBox332.Value = "=Fields.Ano4_2f"
        '
        'TextBox333
        '
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox333.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox333.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox333.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.StyleName = ""
        Me.TextBox333.Value = "=Fields.Ano4_cfd"
        '
        'TextBox334
        '
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox334.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox334.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox334.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.StyleName = ""
        Me.TextBox334.Value = "=Fields.Ano5_1p"
        '
        'TextBox335
        '
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox335.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox335.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.StyleName = ""
        Me.TextBox335.Value = "=Fields.Ano5_2p"
        '
        'TextBox336
        '
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox336.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox336.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.StyleName = ""
        Me.TextBox336.Value = "=Fields.Ano5_3p"
        '
        'TextBox337
        '
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox337.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.StyleName = ""
        Me.TextBox337.Value = "=Fields.Ano5_faltas"
        '
        'TextBox338
        '
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62751954793930054R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox338.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox338.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox338.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox338.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox338.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.StyleName = ""
        Me.TextBox338.Value = "=Fields.Ano5_cif"
        '
        'TextBox339
        '
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox339.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.StyleName = ""
        Me.TextBox339.Value = "=Fields.Ano5_1f"
        '
        'TextBox340
        '
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox340.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.StyleName = ""
        Me.TextBox340.Value = "=Fields.Ano5_2f"
        '
        'TextBox341
        '
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox341.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox341.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.StyleName = ""
        Me.TextBox341.Value = "=Fields.Ano5_cfd"
        '
        'Panel24
        '
        Me.Panel24.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox163, Me.TextBox243, Me.TextBox251, Me.TextBox252, Me.TextBox253, Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278, Me.TextBox279, Me.TextBox280, Me.TextBox281})
        Me.Panel24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.589225769042969R), Telerik.Reporting.Drawing.Unit.Cm(1.0515137910842896R))
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1300001144409181R), Telerik.Reporting.Drawing.Unit.Cm(7.1000008583068848R))
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox4.Value = "11º Ano"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.913405418395996R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.920000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox163.Style.Font.Bold = False
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox163.Value = "(Ano Letivo {Fields.AnoLetivo11})"
        '
        'TextBox243
        '
        Me.TextBox243.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344R))
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1742572784423828R), Telerik.Reporting.Drawing.Unit.Cm(0.29979905486106873R))
        Me.TextBox243.Style.Font.Bold = False
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox243.Value = "Entidade de acolhimento"
        '
        'TextBox251
        '
        Me.TextBox251.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744567871093750R), Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344R))
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3589484691619873R), Telerik.Reporting.Drawing.Unit.Cm(0.29979905486106873R))
        Me.TextBox251.Style.Font.Bold = False
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox251.Value = "= Fields.Entidade11"
        '
        'TextBox252
        '
        Me.TextBox252.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29999783635139465R), Telerik.Reporting.Drawing.Unit.Cm(2.099998712539673R))
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1742579937981201R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox252.Style.Font.Bold = False
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox252.Value = "Horas realizadas (NH1)"
        '
        'TextBox253
        '
        Me.TextBox253.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(2.400197982788086R))
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1742558479309082R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox253.Style.Font.Bold = False
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox253.Value = "Classificação externa (CE)"
        '
        'TextBox254
        '
        Me.TextBox254.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006R), Telerik.Reporting.Drawing.Unit.Cm(2.70039701461792R))
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1742558479309082R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox254.Style.Font.Bold = False
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox254.Value = "Classificação interna (CI)"
        '
        'TextBox255
        '
        Me.TextBox255.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(3.000594139099121R))
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1742558479309082R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox255.Style.Font.Bold = False
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox255.Value = "Classificação FCT1"
        '
        'TextBox256
        '
        Me.TextBox256.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744563102722168R), Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R))
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox256.Style.Font.Bold = False
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox256.Value = "= Fields.Horas11"
        '
        'TextBox257
        '
        Me.TextBox257.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4743819236755371R), Telerik.Reporting.Drawing.Unit.Cm(2.400200128555298R))
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox257.Style.Font.Bold = False
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox257.Value = "= Fields.CE11"
        '
        'TextBox258
        '
        Me.TextBox258.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744567871093750R), Telerik.Reporting.Drawing.Unit.Cm(2.700394868850708R))
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox258.Style.Font.Bold = False
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox258.Value = "= Fields.CI11"
        '
        'TextBox259
        '
        Me.TextBox259.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744567871093750R), Telerik.Reporting.Drawing.Unit.Cm(3.000591993331909R))
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox259.Style.Font.Bold = False
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox259.Value = "= Fields.FCT11"
        '
        'TextBox260
        '
        Me.TextBox260.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545830726623535R), Telerik.Reporting.Drawing.Unit.Cm(3.000591993331909R))
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7788221836090088R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox260.Style.Font.Bold = False
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox260.Value = "({Fields.FCT11Extenso}) Valores"
        '
        'TextBox261
        '
        Me.TextBox261.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0551376342773438R), Telerik.Reporting.Drawing.Unit.Cm(2.700394868850708R))
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7782678604125977R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox261.Style.Font.Bold = False
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox261.Value = "({Fields.CI11Extenso}) Valores"
        '
        'TextBox262
        '
        Me.TextBox262.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545825958251953R), Telerik.Reporting.Drawing.Unit.Cm(2.400200128555298R))
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7788228988647461R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox262.Style.Font.Bold = False
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox262.Value = "({Fields.CE11Extenso}) Valores"
        '
        'TextBox263
        '
        Me.TextBox263.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545830726623535R), Telerik.Reporting.Drawing.Unit.Cm(4.801181793212891R))
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7788221836090088R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox263.Style.Font.Bold = False
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox263.Value = "({Fields.CE12Extenso}) Valores"
        '
        'TextBox264
        '
        Me.TextBox264.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545830726623535R), Telerik.Reporting.Drawing.Unit.Cm(5.101378917694092R))
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7788221836090088R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox264.Style.Font.Bold = False
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox264.Value = "({Fields.CI12Extenso}) Valores"
        '
        'TextBox265
        '
        Me.TextBox265.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545716285705566R), Telerik.Reporting.Drawing.Unit.Cm(5.401576042175293R))
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7788221836090088R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox265.Style.Font.Bold = False
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox265.Value = "({Fields.FCT12Extenso}) Valores"
        '
        'TextBox266
        '
        Me.TextBox266.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744443893432617R), Telerik.Reporting.Drawing.Unit.Cm(5.401576042175293R))
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox266.Style.Font.Bold = False
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox266.Value = "= Fields.FCT12"
        '
        'TextBox267
        '
        Me.TextBox267.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744567871093750R), Telerik.Reporting.Drawing.Unit.Cm(5.101378917694092R))
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox267.Style.Font.Bold = False
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox267.Value = "= Fields.CI12"
        '
        'TextBox268
        '
        Me.TextBox268.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744567871093750R), Telerik.Reporting.Drawing.Unit.Cm(4.801181793212891R))
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox268.Style.Font.Bold = False
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox268.Value = "= Fields.CE12"
        '
        'TextBox269
        '
        Me.TextBox269.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744567871093750R), Telerik.Reporting.Drawing.Unit.Cm(4.5009846687316895R))
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox269.Style.Font.Bold = False
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox269.Value = "= Fields.Horas12"
        '
        'TextBox270
        '
        Me.TextBox270.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(5.401576042175293R))
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1742558479309082R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox270.Style.Font.Bold = False
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox270.Value = "Classificação FCT2"
        '
        'TextBox271
        '
        Me.TextBox271.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(5.101378917694092R))
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1742558479309082R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox271.Style.Font.Bold = False
    End Sub
End Class
End Namespace
