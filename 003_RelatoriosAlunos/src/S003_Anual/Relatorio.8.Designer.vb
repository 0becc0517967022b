Namespace Relatorios.Alunos.S003_Anual
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart10()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox128.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox128.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Name = "Arial"
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "= Fields.Disc8_CF"
        '
        'groupHeaderTrimestral
        '
        Me.groupHeaderTrimestral.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2400000095367432R)
        Me.groupHeaderTrimestral.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TableTrimestres})
        Me.groupHeaderTrimestral.KeepTogether = False
        Me.groupHeaderTrimestral.Name = "groupHeaderTrimestral"
        Me.groupHeaderTrimestral.Style.Visible = False
        '
        'TableTrimestres
        '
        Me.TableTrimestres.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados")})
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.789219856262207R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(73.38910675048828R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.489154815673828R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.489154815673828R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.489154815673828R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.489154815673828R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.489154815673828R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.489154815673828R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4911580085754395R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.978984832763672R)))
        Me.TableTrimestres.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.588700294494629R)))
        Me.TableTrimestres.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableTrimestres.Body.SetCellContent(0, 0, Me.TextBox120)
        Me.TableTrimestres.Body.SetCellContent(0, 1, Me.TextBox143)
        Me.TableTrimestres.Body.SetCellContent(0, 38, Me.TextBox212)
        Me.TableTrimestres.Body.SetCellContent(0, 39, Me.TextBox213)
        Me.TableTrimestres.Body.SetCellContent(0, 2, Me.TextBox83)
        Me.TableTrimestres.Body.SetCellContent(0, 3, Me.TextBox149)
        Me.TableTrimestres.Body.SetCellContent(0, 4, Me.TextBox150)
        Me.TableTrimestres.Body.SetCellContent(0, 5, Me.TextBox159)
        Me.TableTrimestres.Body.SetCellContent(0, 6, Me.TextBox169)
        Me.TableTrimestres.Body.SetCellContent(0, 7, Me.TextBox160)
        Me.TableTrimestres.Body.SetCellContent(0, 8, Me.TextBox170)
        Me.TableTrimestres.Body.SetCellContent(0, 9, Me.TextBox171)
        Me.TableTrimestres.Body.SetCellContent(0, 10, Me.TextBox173)
        Me.TableTrimestres.Body.SetCellContent(0, 11, Me.TextBox177)
        Me.TableTrimestres.Body.SetCellContent(0, 12, Me.TextBox178)
        Me.TableTrimestres.Body.SetCellContent(0, 13, Me.TextBox181)
        Me.TableTrimestres.Body.SetCellContent(0, 14, Me.TextBox182)
        Me.TableTrimestres.Body.SetCellContent(0, 15, Me.TextBox186)
        Me.TableTrimestres.Body.SetCellContent(0, 16, Me.TextBox187)
        Me.TableTrimestres.Body.SetCellContent(0, 17, Me.TextBox188)
        Me.TableTrimestres.Body.SetCellContent(0, 18, Me.TextBox193)
        Me.TableTrimestres.Body.SetCellContent(0, 19, Me.TextBox194)
        Me.TableTrimestres.Body.SetCellContent(0, 20, Me.TextBox196)
        Me.TableTrimestres.Body.SetCellContent(0, 21, Me.TextBox199)
        Me.TableTrimestres.Body.SetCellContent(0, 22, Me.TextBox200)
        Me.TableTrimestres.Body.SetCellContent(0, 23, Me.TextBox206)
        Me.TableTrimestres.Body.SetCellContent(0, 24, Me.TextBox207)
        Me.TableTrimestres.Body.SetCellContent(0, 25, Me.TextBox208)
        Me.TableTrimestres.Body.SetCellContent(0, 26, Me.TextBox209)
        Me.TableTrimestres.Body.SetCellContent(0, 27, Me.TextBox210)
        Me.TableTrimestres.Body.SetCellContent(0, 28, Me.TextBox211)
        Me.TableTrimestres.Body.SetCellContent(0, 29, Me.TextBox214)
        Me.TableTrimestres.Body.SetCellContent(0, 30, Me.TextBox215)
        Me.TableTrimestres.Body.SetCellContent(0, 31, Me.TextBox216)
        Me.TableTrimestres.Body.SetCellContent(0, 32, Me.TextBox217)
        Me.TableTrimestres.Body.SetCellContent(0, 33, Me.TextBox218)
        Me.TableTrimestres.Body.SetCellContent(0, 34, Me.TextBox219)
        Me.TableTrimestres.Body.SetCellContent(0, 35, Me.TextBox220)
        Me.TableTrimestres.Body.SetCellContent(0, 36, Me.TextBox221)
        Me.TableTrimestres.Body.SetCellContent(0, 37, Me.TextBox223)
        tableGroup41.Name = "group41"
        tableGroup41.ReportItem = Me.TextBox236
        tableGroup35.Name = "group35"
        tableGroup35.ReportItem = Me.TextBox237
        tableGroup5.Name = "group5"
        tableGroup5.ReportItem = Me.TextBox238
        tableGroup3.Name = "group3"
        tableGroup3.ReportItem = Me.TextBox239
        tableGroup7.Name = "group7"
        tableGroup7.ReportItem = Me.TextBox240
        tableGroup37.Name = "group37"
        tableGroup37.ReportItem = Me.TextBox204
        tableGroup10.Name = "group10"
        tableGroup10.ReportItem = Me.TextBox241
        tableGroup13.Name = "group13"
        tableGroup13.ReportItem = Me.TextBox242
        tableGroup2.ChildGroups.Add(tableGroup5)
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.ChildGroups.Add(tableGroup7)
        tableGroup2.ChildGroups.Add(tableGroup37)
        tableGroup2.ChildGroups.Add(tableGroup10)
        tableGroup2.ChildGroups.Add(tableGroup13)
        tableGroup2.Name = "group2"
        tableGroup2.ReportItem = Me.TextBox243
        tableGroup4.Name = "group4"
        tableGroup4.ReportItem = Me.TextBox244
        tableGroup9.Name = "group9"
        tableGroup9.ReportItem = Me.TextBox245
        tableGroup14.Name = "group14"
        tableGroup14.ReportItem = Me.TextBox246
        tableGroup44.Name = "group44"
        tableGroup44.ReportItem = Me.TextBox232
        tableGroup18.Name = "group18"
        tableGroup18.ReportItem = Me.TextBox247
        tableGroup22.Name = "group22"
        tableGroup22.ReportItem = Me.TextBox248
        tableGroup1.ChildGroups.Add(tableGroup4)
        tableGroup1.ChildGroups.Add(tableGroup9)
        tableGroup1.ChildGroups.Add(tableGroup14)
        tableGroup1.ChildGroups.Add(tableGroup44)
        tableGroup1.ChildGroups.Add(tableGroup18)
        tableGroup1.ChildGroups.Add(tableGroup22)
        tableGroup1.Name = "group1"
        tableGroup1.ReportItem = Me.TextBox249
        tableGroup11.Name = "group11"
        tableGroup11.ReportItem = Me.TextBox250
        tableGroup17.Name = "group17"
        tableGroup17.ReportItem = Me.TextBox251
        tableGroup23.Name = "group23"
        tableGroup23.ReportItem = Me.TextBox252
        tableGroup48.Name = "group48"
        tableGroup48.ReportItem = Me.TextBox234
        tableGroup27.Name = "group27"
        tableGroup27.ReportItem = Me.TextBox253
        tableGroup31.Name = "group31"
        tableGroup31.ReportItem = Me.TextBox254
        tableGroup8.ChildGroups.Add(tableGroup11)
        tableGroup8.ChildGroups.Add(tableGroup17)
        tableGroup8.ChildGroups.Add(tableGroup23)
        tableGroup8.ChildGroups.Add(tableGroup48)
        tableGroup8.ChildGroups.Add(tableGroup27)
        tableGroup8.ChildGroups.Add(tableGroup31)
        tableGroup8.Name = "group8"
        tableGroup8.ReportItem = Me.TextBox255
        tableGroup20.Name = "group20"
        tableGroup20.ReportItem = Me.TextBox256
        tableGroup26.Name = "group26"
        tableGroup26.ReportItem = Me.TextBox257
        tableGroup32.Name = "group32"
        tableGroup32.ReportItem = Me.TextBox258
        tableGroup51.Name = "group51"
        tableGroup51.ReportItem = Me.TextBox280
        tableGroup36.Name = "group36"
        tableGroup36.ReportItem = Me.TextBox259
        tableGroup40.Name = "group40"
        tableGroup40.ReportItem = Me.TextBox260
        tableGroup15.ChildGroups.Add(tableGroup20)
        tableGroup15.ChildGroups.Add(tableGroup26)
        tableGroup15.ChildGroups.Add(tableGroup32)
        tableGroup15.ChildGroups.Add(tableGroup51)
        tableGroup15.ChildGroups.Add(tableGroup36)
        tableGroup15.ChildGroups.Add(tableGroup40)
        tableGroup15.Name = "group15"
        tableGroup15.ReportItem = Me.TextBox261
        tableGroup30.Name = "group30"
        tableGroup30.ReportItem = Me.TextBox262
        tableGroup38.Name = "group38"
        tableGroup38.ReportItem = Me.TextBox263
        tableGroup42.Name = "group42"
        tableGroup42.ReportItem = Me.TextBox264
        tableGroup52.Name = "group52"
        tableGroup52.ReportItem = Me.TextBox282
        tableGroup46.Name = "group46"
        tableGroup46.ReportItem = Me.TextBox265
        tableGroup49.Name = "group49"
        tableGroup49.ReportItem = Me.TextBox266
        tableGroup24.ChildGroups.Add(tableGroup30)
        tableGroup24.ChildGroups.Add(tableGroup38)
        tableGroup24.ChildGroups.Add(tableGroup42)
        tableGroup24.ChildGroups.Add(tableGroup52)
        tableGroup24.ChildGroups.Add(tableGroup46)
        tableGroup24.ChildGroups.Add(tableGroup49)
        tableGroup24.Name = "group24"
        tableGroup24.ReportItem = Me.TextBox267
        tableGroup58.Name = "group58"
        tableGroup58.ReportItem = Me.TextBox268
        tableGroup61.Name = "group61"
        tableGroup61.ReportItem = Me.TextBox269
        tableGroup64.Name = "group64"
        tableGroup64.ReportItem = Me.TextBox270
        tableGroup53.Name = "group53"
        tableGroup53.ReportItem = Me.TextBox226
        tableGroup67.Name = "group67"
        tableGroup67.ReportItem = Me.TextBox271
        tableGroup70.Name = "group70"
        tableGroup70.ReportItem = Me.TextBox272
        tableGroup57.ChildGroups.Add(tableGroup58)
        tableGroup57.ChildGroups.Add(tableGroup61)
        tableGroup57.ChildGroups.Add(tableGroup64)
        tableGroup57.ChildGroups.Add(tableGroup53)
        tableGroup57.ChildGroups.Add(tableGroup67)
        tableGroup57.ChildGroups.Add(tableGroup70)
        tableGroup57.Name = "group57"
        tableGroup57.ReportItem = Me.TextBox273
        tableGroup39.Name = "group39"
        tableGroup39.ReportItem = Me.TextBox286
        tableGroup45.Name = "group45"
        tableGroup45.ReportItem = Me.TextBox287
        Me.TableTrimestres.ColumnGroups.Add(tableGroup41)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup35)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup2)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup1)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup8)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup15)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup24)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup57)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup39)
        Me.TableTrimestres.ColumnGroups.Add(tableGroup45)
        Me.TableTrimestres.ColumnHeadersPrintOnEveryPage = True
        Me.TableTrimestres.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox120, Me.TextBox143, Me.TextBox212, Me.TextBox213, Me.TextBox83, Me.TextBox149, Me.TextBox150, Me.TextBox159, Me.TextBox169, Me.TextBox160, Me.TextBox170, Me.TextBox171, Me.TextBox173, Me.TextBox177, Me.TextBox178, Me.TextBox181, Me.TextBox182, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox193, Me.TextBox194, Me.TextBox196, Me.TextBox199, Me.TextBox200, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox221, Me.TextBox223, Me.TextBox236, Me.TextBox237, Me.TextBox243, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox204, Me.TextBox241, Me.TextBox242, Me.TextBox249, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox232, Me.TextBox247, Me.TextBox248, Me.TextBox255, Me.TextBox250, Me.TextBox251, Me.TextBox252, Me.TextBox234, Me.TextBox253, Me.TextBox254, Me.TextBox261, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox280, Me.TextBox259, Me.TextBox260, Me.TextBox267, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox282, Me.TextBox265, Me.TextBox266, Me.TextBox273, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox226, Me.TextBox271, Me.TextBox272, Me.TextBox286, Me.TextBox287})
        Me.TableTrimestres.KeepTogether = False
        Me.TableTrimestres.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0002010536118177697R))
        Me.TableTrimestres.Name = "TableTrimestres"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.TableTrimestres.RowGroups.Add(detailTableGroup)
        Me.TableTrimestres.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(276.4156188964844R), Telerik.Reporting.Drawing.Unit.Cm(1.2381248474121094R))
        Me.TableTrimestres.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TableTrimestres.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TableTrimestres.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TableTrimestres.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TableTrimestres.Style.Visible = False
    End Sub
End Class
End Namespace
