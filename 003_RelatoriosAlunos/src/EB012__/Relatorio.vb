Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.EB012__
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()

        'Table3
        ''
        'tableGroup3
        ''
        tableGroup3.Name = "tableGroup3"
        tableGroup3.ReportItem = Me.TextBox154
        ''
        'group9
        ''
        group9.Name = "group9"
        ''
        'tableGroup5
        ''
        tableGroup5.Name = "tableGroup5"
        ''
        'group4
        ''
        group4.Name = "group4"
        ''
        'group5
        ''
        group5.Name = "group5"
        ''
        'group6
        ''
        group6.Name = "group6"
        ''
        'group7
        ''
        group7.Name = "group7"
        ''
        'group8
        ''
        group8.Name = "group8"
        ''
        'tableGroup4
        ''
        tableGroup4.ChildGroups.Add(group9)
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.ChildGroups.Add(group4)
        tableGroup4.ChildGroups.Add(group5)
        tableGroup4.ChildGroups.Add(group6)
        tableGroup4.ChildGroups.Add(group7)
        tableGroup4.ChildGroups.Add(group8)
        tableGroup4.Name = "tableGroup4"
        tableGroup4.ReportItem = Me.Panel7
        ''
        'group12
        ''
        group12.Name = "group12"
        ''
        'group14
        ''
        group14.Name = "group14"
        ''
        'group16
        ''
        group16.Name = "group16"
        ''
        'group18
        ''
        group18.Name = "group18"
        ''
        'group20
        ''
        group20.Name = "group20"
        ''
        'group22
        ''
        group22.Name = "group22"
        ''
        'group24
        ''
        group24.Name = "group24"
        ''
        'group10
        ''
        group10.ChildGroups.Add(group12)
        group10.ChildGroups.Add(group14)
        group10.ChildGroups.Add(group16)
        group10.ChildGroups.Add(group18)
        group10.ChildGroups.Add(group20)
        group10.ChildGroups.Add(group22)
        group10.ChildGroups.Add(group24)
        group10.Name = "group10"
        group10.ReportItem = Me.Panel8
        ''
        'group26
        ''
        group26.Name = "group26"
        ''
        'group28
        ''
        group28.Name = "group28"
        ''
        'group30
        ''
        group30.Name = "group30"
        ''
        'group32
        ''
        group32.Name = "group32"
        ''
        'group34
        ''
        group34.Name = "group34"
        ''
        'group36
        ''
        group36.Name = "group36"
        ''
        'group38
        ''
        group38.Name = "group38"
        ''
        'group25
        ''
        group25.ChildGroups.Add(group26)
        group25.ChildGroups.Add(group28)
        group25.ChildGroups.Add(group30)
        group25.ChildGroups.Add(group32)
        group25.ChildGroups.Add(group34)
        group25.ChildGroups.Add(group36)
        group25.ChildGroups.Add(group38)
        group25.Name = "group25"
        group25.ReportItem = Me.Panel9
        ''
        'group40
        ''
        group40.Name = "group40"
        ''
        'group42
        ''
        group42.Name = "group42"
        ''
        'group44
        ''
        group44.Name = "group44"
        ''
        'group46
        ''
        group46.Name = "group46"
        ''
        'group48
        ''
        group48.Name = "group48"
        ''
        'group50
        ''
        group50.Name = "group50"
        ''
        'group52
        ''
        group52.Name = "group52"
        ''
        'group39
        ''
        group39.ChildGroups.Add(group40)
        group39.ChildGroups.Add(group42)
        group39.ChildGroups.Add(group44)
        group39.ChildGroups.Add(group46)
        group39.ChildGroups.Add(group48)
        group39.ChildGroups.Add(group50)
        group39.ChildGroups.Add(group52)
        group39.Name = "group39"
        group39.ReportItem = Me.Panel10
        Me.Table3.ColumnGroups.Add(tableGroup3)
        Me.Table3.ColumnGroups.Add(tableGroup4)
        Me.Table3.ColumnGroups.Add(group10)
        Me.Table3.ColumnGroups.Add(group25)
        Me.Table3.ColumnGroups.Add(group39)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox124, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox138, Me.TextBox139, Me.TextBox140, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.Panel7, Me.Panel8, Me.Panel9, Me.Panel10})
        Me.Table3.KeepTogether = False
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.34395831823349R))
        Me.Table3.Name = "Table3"
        ''
        'group11
        ''
        group11.Name = "group11"
        ''
        'tableGroup6
        ''
        tableGroup6.ChildGroups.Add(group11)
        tableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup6.Name = "detailTableGroup1"
        Me.Table3.RowGroups.Add(tableGroup6)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.478261947631836R), Telerik.Reporting.Drawing.Unit.Cm(2.2999989986419678R))
        ''
        'TextBox124
        ''
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.478262424468994R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox124.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.StyleName = ""
        Me.TextBox124.Value = "=Fields.Disciplina"
        ''
        'TextBox126
        ''
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.Color = System.Drawing.Color.Black
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.StyleName = ""
        Me.TextBox126.Value = "=Fields.PrimeiroPeriodo5"
        ''
        'TextBox127
        ''
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox127.Style.Color = System.Drawing.Color.Black
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.StyleName = ""
        Me.TextBox127.Value = "=Fields.SegundoPeriodo5"
        ''
        'TextBox128
        ''
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = "=Fields.TerceiroPeriodo5"
        ''
        'TextBox129
        ''
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox129.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox129.Style.Color = System.Drawing.Color.Black
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.StyleName = ""
        Me.TextBox129.Value = "=Fields.CE5"
        ''
        'TextBox130
        ''
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.StyleName = ""
        Me.TextBox130.Value = "=Fields.CI5"
        ''
        'TextBox131
        ''
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.Color = System.Drawing.Color.Black
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.StyleName = ""
        Me.TextBox131.Value = "=Fields.FT5"
        ''
        'TextBox132
        ''
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Color = System.Drawing.Color.Black
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = "=Fields.FI5"
        ''
        'TextBox133
        ''
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.StyleName = ""
        Me.TextBox133.Value = "=Fields.FT7"
        ''
        'TextBox134
        ''
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.StyleName = ""
        Me.TextBox134.Value = "=Fields.FI7"
        ''
        'TextBox135
        ''
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox135.Style.Color = System.Drawing.Color.Black
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.StyleName = ""
        Me.TextBox135.Value = "=Fields.PrimeiroPeriodo6"
        ''
        'TextBox136
        ''
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox136.Style.Color = System.Drawing.Color.Black
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.StyleName = ""
        Me.TextBox136.Value = "=Fields.SegundoPeriodo6"
        ''
        'TextBox137
        ''
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox137.Style.Color = System.Drawing.Color.Black
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.StyleName = ""
        Me.TextBox137.Value = "=Fields.TerceiroPeriodo6"
        ''
        'TextBox138
        ''
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.Color = System.Drawing.Color.Black
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.StyleName = ""
        Me.TextBox138.Value = "=Fields.CE6"
        ''
        'TextBox139
        ''
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox139.Style.Color = System.Drawing.Color.Black
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.StyleName = ""
        Me.TextBox139.Value = "=Fields.CI6"
        ''
        'TextBox140
        ''
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.Color = System.Drawing.Color.Black
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = "=Fields.FI6"
        ''
        'TextBox141
        ''
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox141.Style.Color = System.Drawing.Color.Black
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.StyleName = ""
        Me.TextBox141.Value = "=Fields.PrimeiroPeriodo7"
        ''
        'TextBox142
        ''
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.Color = System.Drawing.Color.Black
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.StyleName = ""
        Me.TextBox142.Value = "=Fields.SegundoPeriodo7"
        ''
        'TextBox143
        ''
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox143.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox143.Style.Color = System.Drawing.Color.Black
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.StyleName = ""
        Me.TextBox143.Value = "=Fields.TerceiroPeriodo7"
        ''
        'TextBox144
        ''
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Color = System.Drawing.Color.Black
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.StyleName = ""
        Me.TextBox144.Value = "=Fields.CE7"
        ''
        'TextBox145
        ''
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox145.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox145.Style.Color = System.Drawing.Color.Black
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.StyleName = ""
        Me.TextBox145.Value = "=Fields.CI7"
        ''
        'TextBox146
        ''
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox146.Style.Color = System.Drawing.Color.Black
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.StyleName = ""
        Me.TextBox146.Value = "=Fields.PrimeiroPeriodo8"
        ''
        'TextBox147
        ''
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox147.Style.Color = System.Drawing.Color.Black
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.StyleName = ""
        Me.TextBox147.Value = "=Fields.SegundoPeriodo8"
        ''
        'TextBox148
        ''
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox148.Style.Color = System.Drawing.Color.Black
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        Me.TextBox148.Value = "=Fields.TerceiroPeriodo8"
        ''
        'TextBox149
        ''
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox149.Style.Color = System.Drawing.Color.Black
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.StyleName = ""
        Me.TextBox149.Value = "=Fields.CE8"
        ''
        'TextBox150
        ''
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Color = System.Drawing.Color.Black
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.StyleName = ""
        Me.TextBox150.Value = "=Fields.CI8"
        ''
        'TextBox151
        ''
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.StyleName = ""
        Me.TextBox151.Value = "=Fields.FT8"
        ''
        'TextBox152
        ''
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.StyleName = ""
        Me.TextBox152.Value = "=Fields.FI8"
        ''
        'TextBox153
        ''
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox153.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox153.Style.Color = System.Drawing.Color.Black
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = "=Fields.FT6"
        ''
        'TextBox208
        ''
        Me.TextBox208.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2608685493469238R), Telerik.Reporting.Drawing.Unit.Cm(3.6999995708465576R))
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.487295389175415R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox208.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox208.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox208.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.Color = System.Drawing.Color.White
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.StyleName = ""
        Me.TextBox208.Value = "Resultado final de ano / ciclo"
        ''
        'TextBox209
        ''
        Me.TextBox209.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.748464584350586R), Telerik.Reporting.Drawing.Unit.Cm(3.6999995708465576R))
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.503408432006836R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox209.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox209.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.StyleName = ""
        Me.TextBox209.Value = "= Fields.ResultadoFinal5"
        ''
        'TextBox210
        ''
        Me.TextBox210.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.252073287963867R), Telerik.Reporting.Drawing.Unit.Cm(3.6999995708465576R))
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.497391939163208R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox210.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox210.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.StyleName = ""
        Me.TextBox210.Value = "= Fields.ResultadoFinal6"
        ''
        'TextBox211
        ''
        Me.TextBox211.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.749666213989258R), Telerik.Reporting.Drawing.Unit.Cm(3.6999995708465576R))
        Me.TextBox211.Name = "TextBox211"

    End Sub
End Class
End Namespace
