Partial Class P44
    Inherits Telerik.Reporting.Report
    
    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart6()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4999997615814209R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0002000331878662R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = True
        Me.TextBox3.Value = "Mapa Estatístico de Faltas por Ano Lectivo/Disciplina"
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.212916374206543R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9000003337860107R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Panel2})
        Me.detail.Name = "detail"
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75999957323074341R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.76000040769577026R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox206)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox41)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox169)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox44)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox170)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox75)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox8
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox4
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox176
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox6
        tableGroup12.ChildGroups.Add(group2)
        tableGroup12.ChildGroups.Add(group3)
        tableGroup12.ChildGroups.Add(group4)
        tableGroup12.Name = "tableGroup1"
        tableGroup12.ReportItem = Me.txtDisc1
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox11
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox196
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox202
        group1.ChildGroups.Add(group5)
        group1.ChildGroups.Add(group7)
        group1.ChildGroups.Add(group9)
        group1.Name = "group1"
        group1.ReportItem = Me.txtDisc2
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox10
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox15
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox18
        group6.ChildGroups.Add(group8)
        group6.ChildGroups.Add(group11)
        group6.ChildGroups.Add(group13)
        group6.Name = "group6"
        group6.ReportItem = Me.txtDisc3
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox17
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox22
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox25
        group10.ChildGroups.Add(group12)
        group10.ChildGroups.Add(group15)
        group10.ChildGroups.Add(group17)
        group10.Name = "group10"
        group10.ReportItem = Me.txtDisc4
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox24
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox29
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox32
        group14.ChildGroups.Add(group16)
        group14.ChildGroups.Add(group19)
        group14.ChildGroups.Add(group21)
        group14.Name = "group14"
        group14.ReportItem = Me.txtDisc5
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox31
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox36
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox39
        group18.ChildGroups.Add(group20)
        group18.ChildGroups.Add(group23)
        group18.ChildGroups.Add(group25)
        group18.Name = "group18"
        group18.ReportItem = Me.txtDisc6
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox38
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox43
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox46
        group22.ChildGroups.Add(group24)
        group22.ChildGroups.Add(group27)
        group22.ChildGroups.Add(group29)
        group22.Name = "group22"
        group22.ReportItem = Me.txtDisc7
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox45
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox50
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox53
        group26.ChildGroups.Add(group28)
        group26.ChildGroups.Add(group31)
        group26.ChildGroups.Add(group33)
        group26.Name = "group26"
        group26.ReportItem = Me.txtDisc8
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox52
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox57
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox60
        group30.ChildGroups.Add(group32)
        group30.ChildGroups.Add(group35)
        group30.ChildGroups.Add(group37)
        group30.Name = "group30"
        group30.ReportItem = Me.txtDisc9
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox59
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox64
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox67
        group34.ChildGroups.Add(group36)
        group34.ChildGroups.Add(group39)
        group34.ChildGroups.Add(group41)
        group34.Name = "group34"
        group34.ReportItem = Me.txtDisc10
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox66
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox71
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox74
        group38.ChildGroups.Add(group40)
        group38.ChildGroups.Add(group43)
        group38.ChildGroups.Add(group45)
        group38.Name = "group38"
        group38.ReportItem = Me.txtDisc11
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup12)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnGroups.Add(group14)
        Me.Table1.ColumnGroups.Add(group18)
        Me.Table1.ColumnGroups.Add(group22)
        Me.Table1.ColumnGroups.Add(group26)
        Me.Table1.ColumnGroups.Add(group30)
        Me.Table1.ColumnGroups.Add(group34)
        Me.Table1.ColumnGroups.Add(group38)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox206, Me.TextBox5, Me.TextBox7, Me.TextBox12, Me.TextBox13, Me.TextBox20, Me.TextBox27, Me.TextBox34, Me.TextBox41, Me.TextBox48, Me.TextBox55, Me.TextBox62, Me.TextBox69, Me.TextBox169, Me.TextBox16, Me.TextBox23, Me.TextBox30, Me.TextBox37, Me.TextBox44, Me.TextBox51, Me.TextBox58, Me.TextBox65, Me.TextBox72, Me.TextBox170, Me.TextBox19, Me.TextBox26, Me.TextBox33, Me.TextBox40, Me.TextBox47, Me.TextBox54, Me.TextBox61, Me.TextBox68, Me.TextBox75, Me.TextBox8, Me.txtDisc1, Me.TextBox4, Me.TextBox176, Me.TextBox6, Me.txtDisc2, Me.TextBox11, Me.TextBox196, Me.TextBox202, Me.txtDisc3, Me.TextBox10, Me.TextBox15, Me.TextBox18, Me.txtDisc4, Me.TextBox17, Me.TextBox22, Me.TextBox25, Me.txtDisc5, Me.TextBox24, Me.TextBox29, Me.TextBox32, Me.txtDisc6, Me.TextBox31, Me.TextBox36, Me.TextBox39, Me.txtDisc7, Me.TextBox38, Me.TextBox43, Me.TextBox46, Me.txtDisc8, Me.TextBox45, Me.TextBox50, Me.TextBox53, Me.txtDisc9, Me.TextBox52, Me.TextBox57, Me.TextBox60, Me.txtDisc10, Me.TextBox59, Me.TextBox64, Me.TextBox67, Me.txtDisc11, Me.TextBox66, Me.TextBox71, Me.TextBox74})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        group44.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group44.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(group44)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.679998397827148R), Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R))
    End Sub
End Class
