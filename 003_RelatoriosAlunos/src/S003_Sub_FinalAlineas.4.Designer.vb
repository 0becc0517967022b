Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalAlineas
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim TableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup121 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup129 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup132 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup133 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup134 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup135 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TableS015_Sem_PAT
        '
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.600001096725464R)))
        Me.TableS015_Sem_PAT.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.950001060962677R)))
        Me.TableS015_Sem_PAT.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.34000006318092346R)))
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 0, Me.TextBox108)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 1, Me.TextBox109)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 2, Me.TextBox110)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 3, Me.TextBox224)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 4, Me.TextBox225)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 45, Me.TextBox226)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 44, Me.TextBox229)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 42, Me.TextBox233)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 41, Me.TextBox235)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 40, Me.TextBox236)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 39, Me.TextBox237)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 38, Me.TextBox238)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 36, Me.TextBox240)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 35, Me.TextBox241)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 34, Me.TextBox243)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 33, Me.TextBox244)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 32, Me.TextBox245)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 5, Me.TextBox246)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 6, Me.TextBox247)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 8, Me.TextBox249)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 9, Me.TextBox251)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 10, Me.TextBox253)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 11, Me.TextBox255)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 12, Me.TextBox256)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 14, Me.TextBox257)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 15, Me.TextBox258)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 16, Me.TextBox259)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 17, Me.TextBox260)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 18, Me.TextBox261)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 20, Me.TextBox262)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 21, Me.TextBox263)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 22, Me.TextBox264)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 23, Me.TextBox265)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 24, Me.TextBox266)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 26, Me.TextBox267)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 27, Me.TextBox268)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 28, Me.TextBox269)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 29, Me.TextBox270)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 30, Me.TextBox271)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 7, Me.TextBox272)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 13, Me.TextBox273)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 19, Me.TextBox274)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 25, Me.TextBox275)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 31, Me.TextBox276)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 37, Me.TextBox277)
        Me.TableS015_Sem_PAT.Body.SetCellContent(0, 43, Me.TextBox278)
        TableGroup78.ReportItem = Me.TextBox279
        TableGroup79.ReportItem = Me.TextBox280
        TableGroup82.Name = "Group6"
        TableGroup82.ReportItem = Me.TextBox281
        TableGroup83.Name = "Group4"
        TableGroup83.ReportItem = Me.TextBox282
        TableGroup84.Name = "Group8"
        TableGroup84.ReportItem = Me.TextBox283
        TableGroup85.Name = "Group11"
        TableGroup85.ReportItem = Me.TextBox284
        TableGroup86.Name = "Group14"
        TableGroup86.ReportItem = Me.TextBox285
        TableGroup87.Name = "Group47"
        TableGroup87.ReportItem = Me.TextBox286
        TableGroup81.ChildGroups.Add(TableGroup82)
        TableGroup81.ChildGroups.Add(TableGroup83)
        TableGroup81.ChildGroups.Add(TableGroup84)
        TableGroup81.ChildGroups.Add(TableGroup85)
        TableGroup81.ChildGroups.Add(TableGroup86)
        TableGroup81.ChildGroups.Add(TableGroup87)
        TableGroup81.Name = "Group3"
        TableGroup81.ReportItem = Me.TextBox287
        TableGroup80.ChildGroups.Add(TableGroup81)
        TableGroup80.ReportItem = Me.TextBox288
        TableGroup90.Name = "Group5"
        TableGroup90.ReportItem = Me.TextBox289
        TableGroup91.Name = "Group10"
        TableGroup91.ReportItem = Me.TextBox290
        TableGroup92.Name = "Group15"
        TableGroup92.ReportItem = Me.TextBox291
        TableGroup93.Name = "Group18"
        TableGroup93.ReportItem = Me.TextBox292
        TableGroup94.Name = "Group21"
        TableGroup94.ReportItem = Me.TextBox293
        TableGroup95.Name = "Group48"
        TableGroup95.ReportItem = Me.TextBox294
        TableGroup89.ChildGroups.Add(TableGroup90)
        TableGroup89.ChildGroups.Add(TableGroup91)
        TableGroup89.ChildGroups.Add(TableGroup92)
        TableGroup89.ChildGroups.Add(TableGroup93)
        TableGroup89.ChildGroups.Add(TableGroup94)
        TableGroup89.ChildGroups.Add(TableGroup95)
        TableGroup89.Name = "Group2"
        TableGroup89.ReportItem = Me.TextBox295
        TableGroup88.ChildGroups.Add(TableGroup89)
        TableGroup88.Name = "Group1"
        TableGroup88.ReportItem = Me.TextBox296
        TableGroup98.Name = "Group12"
        TableGroup98.ReportItem = Me.TextBox297
        TableGroup99.Name = "Group17"
        TableGroup99.ReportItem = Me.TextBox298
        TableGroup100.Name = "Group22"
        TableGroup100.ReportItem = Me.TextBox299
        TableGroup101.Name = "Group25"
        TableGroup101.ReportItem = Me.TextBox300
        TableGroup102.Name = "Group28"
        TableGroup102.ReportItem = Me.TextBox301
        TableGroup103.Name = "Group51"
        TableGroup103.ReportItem = Me.TextBox302
        TableGroup97.ChildGroups.Add(TableGroup98)
        TableGroup97.ChildGroups.Add(TableGroup99)
        TableGroup97.ChildGroups.Add(TableGroup100)
        TableGroup97.ChildGroups.Add(TableGroup101)
        TableGroup97.ChildGroups.Add(TableGroup102)
        TableGroup97.ChildGroups.Add(TableGroup103)
        TableGroup97.Name = "Group9"
        TableGroup97.ReportItem = Me.TextBox303
        TableGroup96.ChildGroups.Add(TableGroup97)
        TableGroup96.Name = "Group7"
        TableGroup96.ReportItem = Me.TextBox304
        TableGroup106.Name = "Group19"
        TableGroup106.ReportItem = Me.TextBox305
        TableGroup107.Name = "Group24"
        TableGroup107.ReportItem = Me.TextBox306
        TableGroup108.Name = "Group29"
        TableGroup108.ReportItem = Me.TextBox307
        TableGroup109.Name = "Group32"
        TableGroup109.ReportItem = Me.TextBox308
        TableGroup110.Name = "Group35"
        TableGroup110.ReportItem = Me.TextBox309
        TableGroup111.Name = "Group52"
        TableGroup111.ReportItem = Me.TextBox310
        TableGroup105.ChildGroups.Add(TableGroup106)
        TableGroup105.ChildGroups.Add(TableGroup107)
        TableGroup105.ChildGroups.Add(TableGroup108)
        TableGroup105.ChildGroups.Add(TableGroup109)
        TableGroup105.ChildGroups.Add(TableGroup110)
        TableGroup105.ChildGroups.Add(TableGroup111)
        TableGroup105.Name = "Group16"
        TableGroup105.ReportItem = Me.TextBox311
        TableGroup104.ChildGroups.Add(TableGroup105)
        TableGroup104.Name = "Group13"
        TableGroup104.ReportItem = Me.TextBox312
        TableGroup114.Name = "Group26"
        TableGroup114.ReportItem = Me.TextBox313
        TableGroup115.Name = "Group31"
        TableGroup115.ReportItem = Me.TextBox314
        TableGroup116.Name = "Group36"
        TableGroup116.ReportItem = Me.TextBox315
        TableGroup117.Name = "Group39"
        TableGroup117.ReportItem = Me.TextBox316
        TableGroup118.Name = "Group42"
        TableGroup118.ReportItem = Me.TextBox317
        TableGroup119.Name = "Group54"
        TableGroup119.ReportItem = Me.TextBox318
        TableGroup113.ChildGroups.Add(TableGroup114)
        TableGroup113.ChildGroups.Add(TableGroup115)
        TableGroup113.ChildGroups.Add(TableGroup116)
        TableGroup113.ChildGroups.Add(TableGroup117)
        TableGroup113.ChildGroups.Add(TableGroup118)
        TableGroup113.ChildGroups.Add(TableGroup119)
        TableGroup113.Name = "Group23"
        TableGroup113.ReportItem = Me.TextBox319
        TableGroup112.ChildGroups.Add(TableGroup113)
        TableGroup112.Name = "Group20"
        TableGroup112.ReportItem = Me.TextBox320
        TableGroup122.Name = "Group33"
        TableGroup122.ReportItem = Me.TextBox321
        TableGroup123.Name = "Group38"
        TableGroup123.ReportItem = Me.TextBox322
        TableGroup124.Name = "Group43"
        TableGroup124.ReportItem = Me.TextBox323
        TableGroup125.Name = "Group46"
        TableGroup125.ReportItem = Me.TextBox324
        TableGroup126.Name = "Group49"
        TableGroup126.ReportItem = Me.TextBox325
        TableGroup127.Name = "Group57"
        TableGroup127.ReportItem = Me.TextBox326
        TableGroup121.ChildGroups.Add(TableGroup122)
        TableGroup121.ChildGroups.Add(TableGroup123)
        TableGroup121.ChildGroups.Add(TableGroup124)
        TableGroup121.ChildGroups.Add(TableGroup125)
        TableGroup121.ChildGroups.Add(TableGroup126)
        TableGroup121.ChildGroups.Add(TableGroup127)
        TableGroup121.Name = "Group30"
        TableGroup121.ReportItem = Me.TextBox327
        TableGroup120.ChildGroups.Add(TableGroup121)
        TableGroup120.Name = "Group27"
        TableGroup120.ReportItem = Me.TextBox328
        TableGroup130.Name = "Group40"
        TableGroup130.ReportItem = Me.TextBox329
        TableGroup131.Name = "Group45"
        TableGroup131.ReportItem = Me.TextBox330
        TableGroup132.Name = "Group50"
        TableGroup132.ReportItem = Me.TextBox331
        TableGroup133.Name = "Group53"
        TableGroup133.ReportItem = Me.TextBox332
        TableGroup134.Name = "Group56"
        TableGroup134.ReportItem = Me.TextBox333
        TableGroup135.Name = "Group59"
        TableGroup135.ReportItem = Me.TextBox334
        TableGroup129.ChildGroups.Add(TableGroup130)
        TableGroup129.ChildGroups.Add(TableGroup131)
        TableGroup129.ChildGroups.Add(TableGroup132)
        TableGroup129.ChildGroups.Add(TableGroup133)
        TableGroup129.ChildGroups.Add(TableGroup134)
        TableGroup129.ChildGroups.Add(TableGroup135)
        TableGroup129.Name = "Group37"
        TableGroup129.ReportItem = Me.TextBox335
        TableGroup128.ChildGroups.Add(TableGroup129)
        TableGroup128.Name = "Group34"
        TableGroup128.ReportItem = Me.TextBox336
        TableGroup136.Name = "Group58"
        TableGroup136.ReportItem = Me.TextBox338
        TableGroup137.Name = "Group61"
        TableGroup137.ReportItem = Me.TextBox339
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup78)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup79)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup80)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup88)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup96)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup104)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup112)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup120)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup128)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup136)
        Me.TableS015_Sem_PAT.ColumnGroups.Add(TableGroup137)
        Me.TableS015_Sem_PAT.ColumnHeadersPrintOnEveryPage = True
        Me.TableS015_Sem_PAT.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox224, Me.TextBox225, Me.TextBox226, Me.TextBox229, Me.TextBox233, Me.TextBox235, Me.TextBox236, Me.TextBox237, Me.TextBox238, Me.TextBox240, Me.TextBox241, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox249, Me.TextBox251, Me.TextBox253, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278, Me.TextBox279, Me.TextBox280, Me.TextBox288, Me.TextBox287, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284, Me.TextBox285, Me.TextBox286, Me.TextBox296, Me.TextBox295, Me.TextBox289, Me.TextBox290, Me.TextBox291, Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.TextBox304, Me.TextBox303, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox312, Me.TextBox311, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox320, Me.TextBox319, Me.TextBox313, Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox328, Me.TextBox327, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox336, Me.TextBox335, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox338, Me.TextBox339})
        Me.TableS015_Sem_PAT.KeepTogether = False
        Me.TableS015_Sem_PAT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TableS015_Sem_PAT.Name = "TableS015_Sem_PAT"
        TableGroup138.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup138.Name = "DetailGroup"
        Me.TableS015_Sem_PAT.RowGroups.Add(TableGroup138)
        Me.TableS015_Sem_PAT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.65000343322754R), Telerik.Reporting.Drawing.Unit.Cm(1.540000081062317R))
    End Sub
End Class
End Namespace
