Partial Class P37
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"

    Private Sub InitializeComponentPart10()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim sizeU2 As Telerik.Reporting.Drawing.SizeU
        Dim reportItemBaseArray2() As Telerik.Reporting.ReportItemBase
        Dim pointU1 As Telerik.Reporting.Drawing.PointU
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox187
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox190
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox191
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox192
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox193
        tableGroup1.ChildGroups.Add(group1)
        tableGroup1.ChildGroups.Add(group2)
        tableGroup1.ChildGroups.Add(group4)
        tableGroup1.ChildGroups.Add(group6)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox194
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox198
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox199
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox200
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox201
        group7.ChildGroups.Add(group8)
        group7.ChildGroups.Add(group10)
        group7.ChildGroups.Add(group12)
        group7.ChildGroups.Add(group14)
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox202
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox203
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox204
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox205
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox206
        group15.ChildGroups.Add(group16)
        group15.ChildGroups.Add(group5)
        group15.ChildGroups.Add(group11)
        group15.ChildGroups.Add(group17)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox207
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox208
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox209
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox210
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox211
        group3.ChildGroups.Add(group9)
        group3.ChildGroups.Add(group18)
        group3.ChildGroups.Add(group20)
        group3.ChildGroups.Add(group22)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox212
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox213
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox214
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox215
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox216
        group13.ChildGroups.Add(group19)
        group13.ChildGroups.Add(group23)
        group13.ChildGroups.Add(group25)
        group13.ChildGroups.Add(group27)
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox217
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox218
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox219
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox220
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox221
        group21.ChildGroups.Add(group24)
        group21.ChildGroups.Add(group28)
        group21.ChildGroups.Add(group30)
        group21.ChildGroups.Add(group32)
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox222
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox223
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox224
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox225
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox226
        group26.ChildGroups.Add(group29)
        group26.ChildGroups.Add(group33)
        group26.ChildGroups.Add(group35)
        group26.ChildGroups.Add(group37)
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox227
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox228
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox229
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox230
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox231
        group31.ChildGroups.Add(group34)
        group31.ChildGroups.Add(group38)
        group31.ChildGroups.Add(group40)
        group31.ChildGroups.Add(group42)
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox232
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox233
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox234
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox235
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox236
        group36.ChildGroups.Add(group39)
        group36.ChildGroups.Add(group43)
        group36.ChildGroups.Add(group45)
        group36.ChildGroups.Add(group47)
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox237
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox238
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox239
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox240
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox241
        group41.ChildGroups.Add(group44)
        group41.ChildGroups.Add(group48)
        group41.ChildGroups.Add(group50)
        group41.ChildGroups.Add(group52)
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox242
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox243
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox244
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox245
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox246
        group46.ChildGroups.Add(group49)
        group46.ChildGroups.Add(group53)
        group46.ChildGroups.Add(group55)
        group46.ChildGroups.Add(group57)
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox247
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox248
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox249
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox250
        group62.Name = "group62"
        group62.ReportItem = Me.TextBox251
        group51.ChildGroups.Add(group54)
        group51.ChildGroups.Add(group58)
        group51.ChildGroups.Add(group60)
        group51.ChildGroups.Add(group62)
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox252
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox253
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox254
        group65.Name = "group65"
        group65.ReportItem = Me.TextBox255
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox256
        group56.ChildGroups.Add(group59)
        group56.ChildGroups.Add(group63)
        group56.ChildGroups.Add(group65)
        group56.ChildGroups.Add(group67)
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox257
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox258
        group68.Name = "group68"
        group68.ReportItem = Me.TextBox259
        group70.Name = "group70"
        group70.ReportItem = Me.TextBox260
        group72.Name = "group72"
        group72.ReportItem = Me.TextBox261
        group61.ChildGroups.Add(group64)
        group61.ChildGroups.Add(group68)
        group61.ChildGroups.Add(group70)
        group61.ChildGroups.Add(group72)
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox262
        group69.Name = "group69"
        group69.ReportItem = Me.TextBox263
        group73.Name = "group73"
        group73.ReportItem = Me.TextBox264
        group75.Name = "group75"
        group75.ReportItem = Me.TextBox265
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox266
        group66.ChildGroups.Add(group69)
        group66.ChildGroups.Add(group73)
        group66.ChildGroups.Add(group75)
        group66.ChildGroups.Add(group77)
        group66.Name = "group66"
        group66.ReportItem = Me.TextBox267
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox268
        Me.Table2.ColumnGroups.Add(tableGroup)
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(group7)
        Me.Table2.ColumnGroups.Add(group15)
        Me.Table2.ColumnGroups.Add(group3)
        Me.Table2.ColumnGroups.Add(group13)
        Me.Table2.ColumnGroups.Add(group21)
        Me.Table2.ColumnGroups.Add(group26)
        Me.Table2.ColumnGroups.Add(group31)
        Me.Table2.ColumnGroups.Add(group36)
        Me.Table2.ColumnGroups.Add(group41)
        Me.Table2.ColumnGroups.Add(group46)
        Me.Table2.ColumnGroups.Add(group51)
        Me.Table2.ColumnGroups.Add(group56)
        Me.Table2.ColumnGroups.Add(group61)
        Me.Table2.ColumnGroups.Add(group66)
        Me.Table2.ColumnGroups.Add(group71)
        reportItemBaseArray2 = New Telerik.Reporting.ReportItemBase(138) {Me.TextBox4, Me.TextBox16, Me.TextBox28, Me.TextBox34, Me.TextBox43, Me.TextBox52, Me.TextBox61, Me.TextBox70, Me.TextBox79, Me.TextBox88, Me.TextBox97, Me.TextBox106, Me.TextBox115, Me.TextBox124, Me.TextBox136, Me.TextBox137, Me.TextBox140, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox194, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox202, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox207, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox212, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox217, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox222, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox221, Me.TextBox227, Me.TextBox223, Me.TextBox224, Me.TextBox225, Me.TextBox226, Me.TextBox232, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231, Me.TextBox237, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox242, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox247, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox252, Me.TextBox248, Me.TextBox249, Me.TextBox250, Me.TextBox251, Me.TextBox257, Me.TextBox253, Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox262, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox267, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox268}
        Me.Table2.Items.AddRange(reportItemBaseArray2)
        pointU1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2513577938079834R))
        Me.Table2.Location = pointU1
        Me.Table2.Name = "Table2"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(detailTableGroup)
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(38.469985961914063R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
        Me.Table2.Size = sizeU2
        Me.Table2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Table2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Name = "TextBox4"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4700007438659668R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox4.Size = sizeU2
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.Nome"
        Me.TextBox16.Name = "TextBox16"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox16.Size = sizeU2
        Me.TextBox28.Name = "TextBox28"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox28.Size = sizeU2
        Me.TextBox28.StyleName = ""
        Me.TextBox34.Name = "TextBox34"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox34.Size = sizeU2
        Me.TextBox34.StyleName = ""
        Me.TextBox43.Name = "TextBox43"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox43.Size = sizeU2
        Me.TextBox43.StyleName = ""
        Me.TextBox52.Name = "TextBox52"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox52.Size = sizeU2
        Me.TextBox52.StyleName = ""
        Me.TextBox61.Name = "TextBox61"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox61.Size = sizeU2
        Me.TextBox61.StyleName = ""
        Me.TextBox70.Name = "TextBox70"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox70.Size = sizeU2
        Me.TextBox70.StyleName = ""
        Me.TextBox79.Name = "TextBox79"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox79.Size = sizeU2
        Me.TextBox79.StyleName = ""
        Me.TextBox88.Name = "TextBox88"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox88.Size = sizeU2
        Me.TextBox88.StyleName = ""
        Me.TextBox97.Name = "TextBox97"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox97.Size = sizeU2
        Me.TextBox97.StyleName = ""
        Me.TextBox106.Name = "TextBox106"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox106.Size = sizeU2
        Me.TextBox106.StyleName = ""
        Me.TextBox115.Name = "TextBox115"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox115.Size = sizeU2
        Me.TextBox115.StyleName = ""
        Me.TextBox124.Name = "TextBox124"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox124.Size = sizeU2
        Me.TextBox124.StyleName = ""
        Me.TextBox136.Name = "TextBox136"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox136.Size = sizeU2
        Me.TextBox136.StyleName = ""
        Me.TextBox137.Name = "TextBox137"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox137.Size = sizeU2
        Me.TextBox137.StyleName = ""
        Me.TextBox140.Name = "TextBox140"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox140.Size = sizeU2
        Me.TextBox140.StyleName = ""
        Me.TextBox142.Name = "TextBox142"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox142.Size = sizeU2
        Me.TextBox142.StyleName = ""
        Me.TextBox143.Name = "TextBox143"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox143.Size = sizeU2
        Me.TextBox143.StyleName = ""
        Me.TextBox144.Name = "TextBox144"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox144.Size = sizeU2
        Me.TextBox144.StyleName = ""
        Me.TextBox145.Name = "TextBox145"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox145.Size = sizeU2
        Me.TextBox145.StyleName = ""
        Me.TextBox146.Name = "TextBox146"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox146.Size = sizeU2
        Me.TextBox146.StyleName = ""
        Me.TextBox147.Name = "TextBox147"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox147.Size = sizeU2
        Me.TextBox147.StyleName = ""
        Me.TextBox148.Name = "TextBox148"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox148.Size = sizeU2
        Me.TextBox148.StyleName = ""
        Me.TextBox149.Name = "TextBox149"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox149.Size = sizeU2
        Me.TextBox149.StyleName = ""
        Me.TextBox150.Name = "TextBox150"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox150.Size = sizeU2
        Me.TextBox150.StyleName = ""
        Me.TextBox151.Name = "TextBox151"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox151.Size = sizeU2
        Me.TextBox151.StyleName = ""
        Me.TextBox152.Name = "TextBox152"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox152.Size = sizeU2
        Me.TextBox152.StyleName = ""
        Me.TextBox153.Name = "TextBox153"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox153.Size = sizeU2
        Me.TextBox153.StyleName = ""
        Me.TextBox154.Name = "TextBox154"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox154.Size = sizeU2
        Me.TextBox154.StyleName = ""
        Me.TextBox155.Name = "TextBox155"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox155.Size = sizeU2
        Me.TextBox155.StyleName = ""
        Me.TextBox156.Name = "TextBox156"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox156.Size = sizeU2
        Me.TextBox156.StyleName = ""
        Me.TextBox157.Name = "TextBox157"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox157.Size = sizeU2
        Me.TextBox157.StyleName = ""
        Me.TextBox158.Name = "TextBox158"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox158.Size = sizeU2
        Me.TextBox158.StyleName = ""
        Me.TextBox159.Name = "TextBox159"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox159.Size = sizeU2
        Me.TextBox159.StyleName = ""
        Me.TextBox160.Name = "TextBox160"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox160.Size = sizeU2
        Me.TextBox160.StyleName = ""
        Me.TextBox161.Name = "TextBox161"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox161.Size = sizeU2
        Me.TextBox161.StyleName = ""
        Me.TextBox162.Name = "TextBox162"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox162.Size = sizeU2
        Me.TextBox162.StyleName = ""
        Me.TextBox163.Name = "TextBox163"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox163.Size = sizeU2
        Me.TextBox163.StyleName = ""
        Me.TextBox164.Name = "TextBox164"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox164.Size = sizeU2
        Me.TextBox164.StyleName = ""
        Me.TextBox165.Name = "TextBox165"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox165.Size = sizeU2
        Me.TextBox165.StyleName = ""
        Me.TextBox166.Name = "TextBox166"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox166.Size = sizeU2
        Me.TextBox166.StyleName = ""
        Me.TextBox167.Name = "TextBox167"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox167.Size = sizeU2
        Me.TextBox167.StyleName = ""
        Me.TextBox168.Name = "TextBox168"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox168.Size = sizeU2
        Me.TextBox168.StyleName = ""
        Me.TextBox169.Name = "TextBox169"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox169.Size = sizeU2
        Me.TextBox169.StyleName = ""
        Me.TextBox170.Name = "TextBox170"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox170.Size = sizeU2
        Me.TextBox170.StyleName = ""
        Me.TextBox171.Name = "TextBox171"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox171.Size = sizeU2
        Me.TextBox171.StyleName = ""
        Me.TextBox172.Name = "TextBox172"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox172.Size = sizeU2
        Me.TextBox172.StyleName = ""
        Me.TextBox173.Name = "TextBox173"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox173.Size = sizeU2
        Me.TextBox173.StyleName = ""
        Me.TextBox174.Name = "TextBox174"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox174.Size = sizeU2
        Me.TextBox174.StyleName = ""
        Me.TextBox175.Name = "TextBox175"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox175.Size = sizeU2
        Me.TextBox175.StyleName = ""
        Me.TextBox176.Name = "TextBox176"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox176.Size = sizeU2
        Me.TextBox176.StyleName = ""
        Me.TextBox177.Name = "TextBox177"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox177.Size = sizeU2
        Me.TextBox177.StyleName = ""
        Me.TextBox178.Name = "TextBox178"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox178.Size = sizeU2
        Me.TextBox178.StyleName = ""
        Me.TextBox179.Name = "TextBox179"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox179.Size = sizeU2
        Me.TextBox179.StyleName = ""
        Me.TextBox180.Name = "TextBox180"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox180.Size = sizeU2
        Me.TextBox180.StyleName = ""
        Me.TextBox181.Name = "TextBox181"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox181.Size = sizeU2
        Me.TextBox181.StyleName = ""
        Me.TextBox182.Name = "TextBox182"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox182.Size = sizeU2
        Me.TextBox182.StyleName = ""
        Me.TextBox183.Name = "TextBox183"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox183.Size = sizeU2
        Me.TextBox183.StyleName = ""
        Me.TextBox184.Name = "TextBox184"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox184.Size = sizeU2
        Me.TextBox184.StyleName = ""
        Me.TextBox185.Name = "TextBox185"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox185.Size = sizeU2
        Me.TextBox185.StyleName = ""
        Me.TextBox186.Name = "TextBox186"
        sizeU2 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.TextBox186.Size = sizeU2
        Me.TextBox186.Style.Color = System.Drawing.Color.Green
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = ""
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "P37"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(40.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    #End Region
End Class
