Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.AN06
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart9()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.34999969601631165R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.75R)
        Me.TextBox166.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox166.Style.Font.Name = "Times New Roman"
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox166.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox166.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "=Fields.Disc18_CFD"
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.995512843132019R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3695051074028015R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0969154834747314R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.711788654327393R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999972581863403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.350000262260437R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7496488094329834R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9559017419815063R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox247)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox250)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox258)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox261)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox266)
        Me.Table3.Body.SetCellContent(0, 28, Me.TextBox273)
        Me.Table3.Body.SetCellContent(0, 27, Me.TextBox275)
        Me.Table3.Body.SetCellContent(0, 43, Me.TextBox290)
        Me.Table3.Body.SetCellContent(0, 44, Me.TextBox291)
        Me.Table3.Body.SetCellContent(0, 35, Me.TextBox88)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox143)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox125)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox97)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox251)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox259)
        Me.Table3.Body.SetCellContent(0, 36, Me.TextBox267)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox104)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox252)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox260)
        Me.Table3.Body.SetCellContent(0, 29, Me.TextBox268)
        Me.Table3.Body.SetCellContent(0, 37, Me.TextBox276)
        Me.Table3.Body.SetCellContent(0, 45, Me.TextBox284)
        Me.Table3.Body.SetCellContent(0, 51, Me.TextBox169)
        Me.Table3.Body.SetCellContent(0, 52, Me.TextBox175)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox107)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox253)
        Me.Table3.Body.SetCellContent(0, 30, Me.TextBox269)
        Me.Table3.Body.SetCellContent(0, 38, Me.TextBox277)
        Me.Table3.Body.SetCellContent(0, 46, Me.TextBox285)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox110)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox254)
        Me.Table3.Body.SetCellContent(0, 23, Me.TextBox262)
        Me.Table3.Body.SetCellContent(0, 31, Me.TextBox270)
        Me.Table3.Body.SetCellContent(0, 39, Me.TextBox278)
        Me.Table3.Body.SetCellContent(0, 47, Me.TextBox286)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox113)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox255)
        Me.Table3.Body.SetCellContent(0, 24, Me.TextBox263)
        Me.Table3.Body.SetCellContent(0, 32, Me.TextBox271)
        Me.Table3.Body.SetCellContent(0, 40, Me.TextBox279)
        Me.Table3.Body.SetCellContent(0, 48, Me.TextBox287)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox116)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox256)
        Me.Table3.Body.SetCellContent(0, 25, Me.TextBox264)
        Me.Table3.Body.SetCellContent(0, 33, Me.TextBox272)
        Me.Table3.Body.SetCellContent(0, 41, Me.TextBox280)
        Me.Table3.Body.SetCellContent(0, 49, Me.TextBox288)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox119)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox257)
        Me.Table3.Body.SetCellContent(0, 26, Me.TextBox265)
        Me.Table3.Body.SetCellContent(0, 34, Me.TextBox274)
        Me.Table3.Body.SetCellContent(0, 42, Me.TextBox281)
        Me.Table3.Body.SetCellContent(0, 50, Me.TextBox289)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox300
        tableGroup.ChildGroups.Add(group8)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox301
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox302
        tableGroup1.ChildGroups.Add(group9)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox303
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox304
        tableGroup2.ChildGroups.Add(group10)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox305
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox306
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox307
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox308
        group12.ChildGroups.Add(group5)
        group12.ChildGroups.Add(group6)
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox309
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox310
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox311
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox312
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox313
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox314
        group.ChildGroups.Add(group11)
        group.ChildGroups.Add(group12)
        group.ChildGroups.Add(group14)
        group.ChildGroups.Add(group15)
        group.ChildGroups.Add(group16)
        group.ChildGroups.Add(group17)
        group.ChildGroups.Add(group18)
        group.Name = "group"
        group.ReportItem = Me.TextBox126
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox316
        group68.Name = "group68"
        group68.ReportItem = Me.TextBox317
        group69.Name = "group69"
        group69.ReportItem = Me.TextBox318
        group4.ChildGroups.Add(group68)
        group4.ChildGroups.Add(group69)
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox319
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox320
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox321
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox322
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox323
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox324
        group1.ChildGroups.Add(group2)
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group20)
        group1.ChildGroups.Add(group22)
        group1.ChildGroups.Add(group24)
        group1.ChildGroups.Add(group26)
        group1.ChildGroups.Add(group28)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox315
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox326
        group70.Name = "group70"
        group70.ReportItem = Me.TextBox327
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox328
        group32.ChildGroups.Add(group70)
        group32.ChildGroups.Add(group71)
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox329
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox330
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox331
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox332
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox333
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox334
        group29.ChildGroups.Add(group30)
        group29.ChildGroups.Add(group32)
        group29.ChildGroups.Add(group21)
        group29.ChildGroups.Add(group25)
        group29.ChildGroups.Add(group33)
        group29.ChildGroups.Add(group35)
        group29.ChildGroups.Add(group39)
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox335
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox336
        group66.Name = "group66"
        group66.ReportItem = Me.TextBox337
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox338
        group37.ChildGroups.Add(group66)
        group37.ChildGroups.Add(group67)
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox339
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox340
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox341
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox342
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox343
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox344
        group40.ChildGroups.Add(group41)
        group40.ChildGroups.Add(group37)
        group40.ChildGroups.Add(group27)
        group40.ChildGroups.Add(group34)
        group40.ChildGroups.Add(group42)
        group40.ChildGroups.Add(group44)
        group40.ChildGroups.Add(group46)
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox325
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox346
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox347
        group65.Name = "group65"
        group65.ReportItem = Me.TextBox348
        group36.ChildGroups.Add(group63)
        group36.ChildGroups.Add(group65)
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox349
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox350
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox351
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox352
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox353
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox354
        group3.ChildGroups.Add(group23)
        group3.ChildGroups.Add(group36)
        group3.ChildGroups.Add(group47)
        group3.ChildGroups.Add(group49)
        group3.ChildGroups.Add(group51)
        group3.ChildGroups.Add(group53)
        group3.ChildGroups.Add(group55)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox345
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox356
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox357
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox358
        group48.ChildGroups.Add(group59)
        group48.ChildGroups.Add(group61)
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox359
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox360
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox361
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox362
        group62.Name = "group62"
        group62.ReportItem = Me.TextBox363
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox364
        group31.ChildGroups.Add(group38)
        group31.ChildGroups.Add(group48)
        group31.ChildGroups.Add(group56)
        group31.ChildGroups.Add(group58)
        group31.ChildGroups.Add(group60)
        group31.ChildGroups.Add(group62)
        group31.ChildGroups.Add(group64)
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox355
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox366
        group45.ChildGroups.Add(group50)
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox367
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox368
        group54.ChildGroups.Add(group57)
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox369
        Me.Table3.ColumnGroups.Add(tableGroup)
        Me.Table3.ColumnGroups.Add(tableGroup1)
        Me.Table3.ColumnGroups.Add(tableGroup2)
        Me.Table3.ColumnGroups.Add(group)
        Me.Table3.ColumnGroups.Add(group1)
        Me.Table3.ColumnGroups.Add(group29)
        Me.Table3.ColumnGroups.Add(group40)
        Me.Table3.ColumnGroups.Add(group3)
        Me.Table3.ColumnGroups.Add(group31)
        Me.Table3.ColumnGroups.Add(group45)
        Me.Table3.ColumnGroups.Add(group54)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox247, Me.TextBox250, Me.TextBox258, Me.TextBox261, Me.TextBox266, Me.TextBox273, Me.TextBox275, Me.TextBox290, Me.TextBox291, Me.TextBox88, Me.TextBox143, Me.TextBox125, Me.TextBox97, Me.TextBox251, Me.TextBox259, Me.TextBox267, Me.TextBox104, Me.TextBox252, Me.TextBox260, Me.TextBox268, Me.TextBox276, Me.TextBox284, Me.TextBox169, Me.TextBox175, Me.TextBox107, Me.TextBox253, Me.TextBox269, Me.TextBox277, Me.TextBox285, Me.TextBox110, Me.TextBox254, Me.TextBox262, Me.TextBox270, Me.TextBox278, Me.TextBox286, Me.TextBox113, Me.TextBox255, Me.TextBox263, Me.TextBox271, Me.TextBox279, Me.TextBox287, Me.TextBox116, Me.TextBox256, Me.TextBox264, Me.TextBox272, Me.TextBox280, Me.TextBox288, Me.TextBox119, Me.TextBox257, Me.TextBox265, Me.TextBox274, Me.TextBox281, Me.TextBox289, Me.TextBox301, Me.TextBox300, Me.TextBox303, Me.TextBox302, Me.TextBox305, Me.TextBox304, Me.TextBox126, Me.TextBox306, Me.TextBox309, Me.TextBox307, Me.TextBox308, Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.TextBox313, Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox319, Me.TextBox317, Me.TextBox318, Me.TextBox320, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox335, Me.TextBox326, Me.TextBox329, Me.TextBox327, Me.TextBox328, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox325, Me.TextBox336, Me.TextBox339, Me.TextBox337, Me.TextBox338, Me.TextBox340, Me.TextBox341, Me.TextBox342, Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox349, Me.TextBox347, Me.TextBox348, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.TextBox354, Me.TextBox355, Me.TextBox356, Me.TextBox359, Me.TextBox357, Me.TextBox358, Me.TextBox360, Me.TextBox361, Me.TextBox362, Me.TextBox363, Me.TextBox364, Me.TextBox367, Me.TextBox366, Me.TextBox369, Me.TextBox368})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.Table3.Name = "Table3"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table3.RowGroups.Add(detailTableGroup)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68375015258789R), Telerik.Reporting.Drawing.Unit.Cm(1.9953125715255737R))
    End Sub
End Class
End Namespace
