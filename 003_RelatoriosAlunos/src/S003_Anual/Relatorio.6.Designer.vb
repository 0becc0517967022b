Namespace Relatorios.Alunos.S003_Anual
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart8()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '  
        ' TextBox69
        '  
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44913449883461R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox69.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox69.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox69.Style.Color = System.Drawing.Color.Black
        Me.TextBox69.Style.Font.Name = "Arial"
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox69.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox69.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox69.Value = "= Fields.Disc8_CF"
        '  
        'groupHeaderSemestral
        '  
        Me.groupHeaderSemestral.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2400000095367432R)
        Me.groupHeaderSemestral.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TableSemestres})
        Me.groupHeaderSemestral.KeepTogether = False
        Me.groupHeaderSemestral.Name = "groupHeaderSemestral"
        Me.groupHeaderSemestral.Style.Visible = False
        '  
        'TableSemestres
        '  
        Me.TableSemestres.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.778794288635254R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(73.58256530761719R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.486806869506836R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.484816551208496R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.484816551208496R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.484816551208496R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.484816551208496R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.958703994750977R)))
        Me.TableSemestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.579456329345703R)))
        Me.TableSemestres.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999998867511749R)))
        Me.TableSemestres.Body.SetCellContent(0, 0, Me.TextBox50)
        Me.TableSemestres.Body.SetCellContent(0, 1, Me.TextBox64)
        Me.TableSemestres.Body.SetCellContent(0, 38, Me.TextBox93)
        Me.TableSemestres.Body.SetCellContent(0, 39, Me.TextBox94)
        Me.TableSemestres.Body.SetCellContent(0, 34, Me.TextBox175)
        Me.TableSemestres.Body.SetCellContent(0, 36, Me.TextBox132)
        Me.TableSemestres.Body.SetCellContent(0, 35, Me.TextBox145)
        Me.TableSemestres.Body.SetCellContent(0, 37, Me.TextBox105)
        Me.TableSemestres.Body.SetCellContent(0, 2, Me.TextBox72)
        Me.TableSemestres.Body.SetCellContent(0, 3, Me.TextBox67)
        Me.TableSemestres.Body.SetCellContent(0, 4, Me.TextBox70)
        Me.TableSemestres.Body.SetCellContent(0, 5, Me.TextBox74)
        Me.TableSemestres.Body.SetCellContent(0, 6, Me.TextBox75)
        Me.TableSemestres.Body.SetCellContent(0, 7, Me.TextBox76)
        Me.TableSemestres.Body.SetCellContent(0, 8, Me.TextBox77)
        Me.TableSemestres.Body.SetCellContent(0, 9, Me.TextBox79)
        Me.TableSemestres.Body.SetCellContent(0, 10, Me.TextBox80)
        Me.TableSemestres.Body.SetCellContent(0, 11, Me.TextBox81)
        Me.TableSemestres.Body.SetCellContent(0, 12, Me.TextBox82)
        Me.TableSemestres.Body.SetCellContent(0, 13, Me.TextBox86)
        Me.TableSemestres.Body.SetCellContent(0, 14, Me.TextBox87)
        Me.TableSemestres.Body.SetCellContent(0, 15, Me.TextBox88)
        Me.TableSemestres.Body.SetCellContent(0, 16, Me.TextBox89)
        Me.TableSemestres.Body.SetCellContent(0, 17, Me.TextBox91)
        Me.TableSemestres.Body.SetCellContent(0, 18, Me.TextBox92)
        Me.TableSemestres.Body.SetCellContent(0, 19, Me.TextBox95)
        Me.TableSemestres.Body.SetCellContent(0, 20, Me.TextBox96)
        Me.TableSemestres.Body.SetCellContent(0, 21, Me.TextBox98)
        Me.TableSemestres.Body.SetCellContent(0, 22, Me.TextBox100)
        Me.TableSemestres.Body.SetCellContent(0, 23, Me.TextBox104)
        Me.TableSemestres.Body.SetCellContent(0, 24, Me.TextBox103)
        Me.TableSemestres.Body.SetCellContent(0, 25, Me.TextBox106)
        Me.TableSemestres.Body.SetCellContent(0, 26, Me.TextBox107)
        Me.TableSemestres.Body.SetCellContent(0, 27, Me.TextBox108)
        Me.TableSemestres.Body.SetCellContent(0, 28, Me.TextBox109)
        Me.TableSemestres.Body.SetCellContent(0, 29, Me.TextBox111)
        Me.TableSemestres.Body.SetCellContent(0, 30, Me.TextBox112)
        Me.TableSemestres.Body.SetCellContent(0, 31, Me.TextBox118)
        Me.TableSemestres.Body.SetCellContent(0, 32, Me.TextBox119)
        Me.TableSemestres.Body.SetCellContent(0, 33, Me.TextBox128)
        TableGroup41.Name = "group41"
        TableGroup41.ReportItem = Me.TextBox137
        TableGroup35.Name = "group35"
        TableGroup35.ReportItem = Me.TextBox141
        TableGroup5.Name = "group5"
        TableGroup5.ReportItem = Me.TextBox142
        TableGroup3.Name = "group3"
        TableGroup3.ReportItem = Me.TextBox144
        TableGroup10.Name = "group10"
        TableGroup10.ReportItem = Me.TextBox147
        TableGroup13.Name = "group13"
        TableGroup13.ReportItem = Me.TextBox148
        TableGroup2.ChildGroups.Add(TableGroup5)
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup10)
        TableGroup2.ChildGroups.Add(TableGroup13)
        TableGroup2.Name = "group2"
        TableGroup2.ReportItem = Me.TextBox151
        TableGroup4.Name = "group4"
        TableGroup4.ReportItem = Me.TextBox152
        TableGroup9.Name = "group9"
        TableGroup9.ReportItem = Me.TextBox155
        TableGroup18.Name = "group18"
        TableGroup18.ReportItem = Me.TextBox161
        TableGroup22.Name = "group22"
        TableGroup22.ReportItem = Me.TextBox165
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup9)
        TableGroup1.ChildGroups.Add(TableGroup18)
        TableGroup1.ChildGroups.Add(TableGroup22)
        TableGroup1.Name = "group1"
        TableGroup1.ReportItem = Me.TextBox167
        TableGroup11.Name = "group11"
        TableGroup11.ReportItem = Me.TextBox168
        TableGroup17.Name = "group17"
        TableGroup17.ReportItem = Me.TextBox174
        TableGroup27.Name = "group27"
        TableGroup27.ReportItem = Me.TextBox179
        TableGroup31.Name = "group31"
        TableGroup31.ReportItem = Me.TextBox180
        TableGroup8.ChildGroups.Add(TableGroup11)
        TableGroup8.ChildGroups.Add(TableGroup17)
        TableGroup8.ChildGroups.Add(TableGroup27)
        TableGroup8.ChildGroups.Add(TableGroup31)
        TableGroup8.Name = "group8"
        TableGroup8.ReportItem = Me.TextBox183
        TableGroup20.Name = "group20"
        TableGroup20.ReportItem = Me.TextBox184
        TableGroup26.Name = "group26"
        TableGroup26.ReportItem = Me.TextBox185
        TableGroup36.Name = "group36"
        TableGroup36.ReportItem = Me.TextBox189
        TableGroup40.Name = "group40"
        TableGroup40.ReportItem = Me.TextBox190
        TableGroup15.ChildGroups.Add(TableGroup20)
        TableGroup15.ChildGroups.Add(TableGroup26)
        TableGroup15.ChildGroups.Add(TableGroup36)
        TableGroup15.ChildGroups.Add(TableGroup40)
        TableGroup15.Name = "group15"
        TableGroup15.ReportItem = Me.TextBox191
        TableGroup30.Name = "group30"
        TableGroup30.ReportItem = Me.TextBox192
        TableGroup38.Name = "group38"
        TableGroup38.ReportItem = Me.TextBox195
        TableGroup46.Name = "group46"
        TableGroup46.ReportItem = Me.TextBox197
        TableGroup49.Name = "group49"
        TableGroup49.ReportItem = Me.TextBox198
        TableGroup24.ChildGroups.Add(TableGroup30)
        TableGroup24.ChildGroups.Add(TableGroup38)
        TableGroup24.ChildGroups.Add(TableGroup46)
        TableGroup24.ChildGroups.Add(TableGroup49)
        TableGroup24.Name = "group24"
        TableGroup24.ReportItem = Me.TextBox201
        TableGroup58.Name = "group58"
        TableGroup58.ReportItem = Me.TextBox202
        TableGroup61.Name = "group61"
        TableGroup61.ReportItem = Me.TextBox203
        TableGroup67.Name = "group67"
        TableGroup67.ReportItem = Me.TextBox205
        TableGroup70.Name = "group70"
        TableGroup70.ReportItem = Me.TextBox288
        TableGroup57.ChildGroups.Add(TableGroup58)
        TableGroup57.ChildGroups.Add(TableGroup61)
        TableGroup57.ChildGroups.Add(TableGroup67)
        TableGroup57.ChildGroups.Add(TableGroup70)
        TableGroup57.Name = "group57"
        TableGroup57.ReportItem = Me.TextBox289
        TableGroup79.Name = "group79"
        TableGroup79.ReportItem = Me.TextBox290
        TableGroup82.Name = "group82"
        TableGroup82.ReportItem = Me.TextBox291
        TableGroup88.Name = "group88"
        TableGroup88.ReportItem = Me.TextBox293
        TableGroup91.Name = "group91"
        TableGroup91.ReportItem = Me.TextBox127
        TableGroup78.ChildGroups.Add(TableGroup79)
        TableGroup78.ChildGroups.Add(TableGroup82)
        TableGroup78.ChildGroups.Add(TableGroup88)
        TableGroup78.ChildGroups.Add(TableGroup91)
        TableGroup78.Name = "group78"
        TableGroup78.ReportItem = Me.TextBox295
        TableGroup6.Name = "group6"
        TableGroup6.ReportItem = Me.TextBox296
        TableGroup16.Name = "group16"
        TableGroup16.ReportItem = Me.TextBox297
        TableGroup28.Name = "group28"
        TableGroup28.ReportItem = Me.TextBox299
        TableGroup33.Name = "group33"
        TableGroup33.ReportItem = Me.TextBox156
        TableGroup.ChildGroups.Add(TableGroup6)
        TableGroup.ChildGroups.Add(TableGroup16)
        TableGroup.ChildGroups.Add(TableGroup28)
        TableGroup.ChildGroups.Add(TableGroup33)
        TableGroup.Name = "group"
        TableGroup.ReportItem = Me.TextBox301
        TableGroup34.Name = "group34"
        TableGroup34.ReportItem = Me.TextBox71
        TableGroup43.Name = "group43"
        TableGroup43.ReportItem = Me.TextBox78
        TableGroup47.Name = "group47"
        TableGroup47.ReportItem = Me.TextBox97
        TableGroup50.Name = "group50"
        TableGroup50.ReportItem = Me.TextBox110
        TableGroup29.ChildGroups.Add(TableGroup34)
        TableGroup29.ChildGroups.Add(TableGroup43)
        TableGroup29.ChildGroups.Add(TableGroup47)
        TableGroup29.ChildGroups.Add(TableGroup50)
        TableGroup29.Name = "group29"
        TableGroup29.ReportItem = Me.TextBox90
        TableGroup39.Name = "group39"
        TableGroup39.ReportItem = Me.TextBox302
        TableGroup45.Name = "group45"
        TableGroup45.ReportItem = Me.TextBox303
        Me.TableSemestres.ColumnGroups.Add(TableGroup41)
        Me.TableSemestres.ColumnGroups.Add(TableGroup35)
        Me.TableSemestres.ColumnGroups.Add(TableGroup2)
        Me.TableSemestres.ColumnGroups.Add(TableGroup1)
        Me.TableSemestres.ColumnGroups.Add(TableGroup8)
        Me.TableSemestres.ColumnGroups.Add(TableGroup15)
        Me.TableSemestres.ColumnGroups.Add(TableGroup24)
        Me.TableSemestres.ColumnGroups.Add(TableGroup57)
        Me.TableSemestres.ColumnGroups.Add(TableGroup78)
        Me.TableSemestres.ColumnGroups.Add(TableGroup)
        Me.TableSemestres.ColumnGroups.Add(TableGroup29)
        Me.TableSemestres.ColumnGroups.Add(TableGroup39)
        Me.TableSemestres.ColumnGroups.Add(TableGroup45)
        Me.TableSemestres.ColumnHeadersPrintOnEveryPage = True
        Me.TableSemestres.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox50, Me.TextBox64, Me.TextBox93, Me.TextBox94, Me.TextBox175, Me.TextBox132, Me.TextBox145, Me.TextBox105, Me.TextBox72, Me.TextBox67, Me.TextBox70, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox91, Me.TextBox92, Me.TextBox95, Me.TextBox96, Me.TextBox98, Me.TextBox100, Me.TextBox104, Me.TextBox103, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox111, Me.TextBox112, Me.TextBox118, Me.TextBox119, Me.TextBox128, Me.TextBox137, Me.TextBox141, Me.TextBox151, Me.TextBox142, Me.TextBox144, Me.TextBox147, Me.TextBox148, Me.TextBox167, Me.TextBox152, Me.TextBox155, Me.TextBox161, Me.TextBox165, Me.TextBox183, Me.TextBox168, Me.TextBox174, Me.TextBox179, Me.TextBox180, Me.TextBox191, Me.TextBox184, Me.TextBox185, Me.TextBox189, Me.TextBox190, Me.TextBox201, Me.TextBox192, Me.TextBox195, Me.TextBox197, Me.TextBox198, Me.TextBox289, Me.TextBox202, Me.TextBox203, Me.TextBox205, Me.TextBox288, Me.TextBox295, Me.TextBox290, Me.TextBox291, Me.TextBox293, Me.TextBox127, Me.TextBox301, Me.TextBox296, Me.TextBox297, Me.TextBox299, Me.TextBox156, Me.TextBox90, Me.TextBox71, Me.TextBox78, Me.TextBox97, Me.TextBox110, Me.TextBox302, _
                Me.TextBox303})
        Me.TableSemestres.KeepTogether = False
        Me.TableSemestres.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TableSemestres.Name = "TableSemestres"
        DetailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailTableGroup1.Name = "detailTableGroup"
        Me.TableSemestres.RowGroups.Add(DetailTableGroup1)
        Me.TableSemestres.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(276.4166259765625R), Telerik.Reporting.Drawing.Unit.Cm(1.2399998903274536R))
        Me.TableSemestres.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TableSemestres.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TableSemestres.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TableSemestres.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TableSemestres.Style.Visible = False
    End Sub
End Class
End Namespace
