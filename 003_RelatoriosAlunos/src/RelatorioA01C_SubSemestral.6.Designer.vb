Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubSemestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group214 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group215 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group216 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group219 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group221 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group222 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group225 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group232 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox466
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox467
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox468
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox469
        group3.ChildGroups.Add(group6)
        group3.ChildGroups.Add(group4)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox470
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox471
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox472
        group7.ChildGroups.Add(group8)
        group7.ChildGroups.Add(group11)
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox473
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group7)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox474
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox475
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox476
        group19.ChildGroups.Add(group20)
        group19.ChildGroups.Add(group23)
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox477
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox478
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox479
        group25.ChildGroups.Add(group26)
        group25.ChildGroups.Add(group29)
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox480
        group18.ChildGroups.Add(group19)
        group18.ChildGroups.Add(group25)
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox481
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox482
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox483
        group16.ChildGroups.Add(group30)
        group16.ChildGroups.Add(group33)
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox484
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox485
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox486
        group35.ChildGroups.Add(group36)
        group35.ChildGroups.Add(group39)
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox487
        group15.ChildGroups.Add(group16)
        group15.ChildGroups.Add(group35)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox488
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox489
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox490
        group47.ChildGroups.Add(group49)
        group47.ChildGroups.Add(group52)
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox491
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox492
        group153.Name = "group153"
        group153.ReportItem = Me.TextBox493
        group54.ChildGroups.Add(group55)
        group54.ChildGroups.Add(group153)
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox494
        group46.ChildGroups.Add(group47)
        group46.ChildGroups.Add(group54)
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox495
        group162.Name = "group162"
        group162.ReportItem = Me.TextBox496
        group165.Name = "group165"
        group165.ReportItem = Me.TextBox497
        group161.ChildGroups.Add(group162)
        group161.ChildGroups.Add(group165)
        group161.Name = "group161"
        group161.ReportItem = Me.TextBox498
        group168.Name = "group168"
        group168.ReportItem = Me.TextBox499
        group171.Name = "group171"
        group171.ReportItem = Me.TextBox500
        group167.ChildGroups.Add(group168)
        group167.ChildGroups.Add(group171)
        group167.Name = "group167"
        group167.ReportItem = Me.TextBox501
        group160.ChildGroups.Add(group161)
        group160.ChildGroups.Add(group167)
        group160.Name = "group160"
        group160.ReportItem = Me.TextBox502
        group180.Name = "group180"
        group180.ReportItem = Me.TextBox503
        group183.Name = "group183"
        group183.ReportItem = Me.TextBox504
        group179.ChildGroups.Add(group180)
        group179.ChildGroups.Add(group183)
        group179.Name = "group179"
        group179.ReportItem = Me.TextBox505
        group186.Name = "group186"
        group186.ReportItem = Me.TextBox506
        group189.Name = "group189"
        group189.ReportItem = Me.TextBox507
        group185.ChildGroups.Add(group186)
        group185.ChildGroups.Add(group189)
        group185.Name = "group185"
        group185.ReportItem = Me.TextBox508
        group178.ChildGroups.Add(group179)
        group178.ChildGroups.Add(group185)
        group178.Name = "group178"
        group178.ReportItem = Me.TextBox509
        group198.Name = "group198"
        group198.ReportItem = Me.TextBox510
        group201.Name = "group201"
        group201.ReportItem = Me.TextBox511
        group197.ChildGroups.Add(group198)
        group197.ChildGroups.Add(group201)
        group197.Name = "group197"
        group197.ReportItem = Me.TextBox512
        group204.Name = "group204"
        group204.ReportItem = Me.TextBox513
        group207.Name = "group207"
        group207.ReportItem = Me.TextBox514
        group203.ChildGroups.Add(group204)
        group203.ChildGroups.Add(group207)
        group203.Name = "group203"
        group203.ReportItem = Me.TextBox515
        group196.ChildGroups.Add(group197)
        group196.ChildGroups.Add(group203)
        group196.Name = "group196"
        group196.ReportItem = Me.TextBox516
        group216.Name = "group216"
        group216.ReportItem = Me.TextBox517
        group219.Name = "group219"
        group219.ReportItem = Me.TextBox518
        group215.ChildGroups.Add(group216)
        group215.ChildGroups.Add(group219)
        group215.Name = "group215"
        group215.ReportItem = Me.TextBox519
        group222.Name = "group222"
        group222.ReportItem = Me.TextBox522
        group225.Name = "group225"
        group225.ReportItem = Me.TextBox523
        group221.ChildGroups.Add(group222)
        group221.ChildGroups.Add(group225)
        group221.Name = "group221"
        group221.ReportItem = Me.TextBox524
        group214.ChildGroups.Add(group215)
        group214.ChildGroups.Add(group221)
        group214.Name = "group214"
        group214.ReportItem = Me.TextBox525
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox526
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox527
        group22.ChildGroups.Add(group24)
        group22.ChildGroups.Add(group31)
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox528
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox529
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox530
        group34.ChildGroups.Add(group37)
        group34.ChildGroups.Add(group43)
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox531
        group21.ChildGroups.Add(group22)
        group21.ChildGroups.Add(group34)
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox532
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox533
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox534
        group28.ChildGroups.Add(group32)
        group28.ChildGroups.Add(group44)
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox535
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox536
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox537
        group50.ChildGroups.Add(group51)
        group50.ChildGroups.Add(group57)
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox538
        group27.ChildGroups.Add(group28)
        group27.ChildGroups.Add(group50)
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox539
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox540
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox541
        group40.ChildGroups.Add(group48)
        group40.ChildGroups.Add(group58)
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox542
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox543
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox544
        group60.ChildGroups.Add(group61)
        group60.ChildGroups.Add(group64)
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox545
        group38.ChildGroups.Add(group40)
        group38.ChildGroups.Add(group60)
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox546
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox547
        group65.Name = "group65"
        group65.ReportItem = Me.TextBox548
        group56.ChildGroups.Add(group59)
        group56.ChildGroups.Add(group65)
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox549
        group68.Name = "group68"
        group68.ReportItem = Me.TextBox550
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox551
        group67.ChildGroups.Add(group68)
        group67.ChildGroups.Add(group71)
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox552
        group53.ChildGroups.Add(group56)
        group53.ChildGroups.Add(group67)
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox553
        group232.Name = "group232"
        group232.ReportItem = Me.TextBox554
        Me.Table3.ColumnGroups.Add(tableGroup)
        Me.Table3.ColumnGroups.Add(tableGroup1)
        Me.Table3.ColumnGroups.Add(tableGroup2)
        Me.Table3.ColumnGroups.Add(group18)
        Me.Table3.ColumnGroups.Add(group15)
        Me.Table3.ColumnGroups.Add(group46)
        Me.Table3.ColumnGroups.Add(group160)
        Me.Table3.ColumnGroups.Add(group178)
        Me.Table3.ColumnGroups.Add(group196)
        Me.Table3.ColumnGroups.Add(group214)
        Me.Table3.ColumnGroups.Add(group21)
        Me.Table3.ColumnGroups.Add(group27)
        Me.Table3.ColumnGroups.Add(group38)
        Me.Table3.ColumnGroups.Add(group53)
        Me.Table3.ColumnGroups.Add(group232)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox415, Me.TextBox416, Me.TextBox417, Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox422, Me.TextBox423, Me.TextBox424, Me.TextBox425, Me.TextBox426, Me.TextBox427, Me.TextBox428, Me.TextBox429, Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.TextBox433, Me.TextBox434, Me.TextBox435, Me.TextBox436, Me.TextBox437, Me.TextBox438, Me.TextBox439, Me.TextBox440, Me.TextBox441, Me.TextBox442, Me.TextBox443, Me.TextBox444, Me.TextBox445, Me.TextBox446, Me.TextBox447, Me.TextBox448, Me.TextBox449, Me.TextBox450, Me.TextBox451, Me.TextBox452, Me.TextBox453, Me.TextBox454, Me.TextBox455, Me.TextBox456, Me.TextBox457, Me.TextBox458, Me.TextBox459, Me.TextBox460, Me.TextBox461, Me.TextBox462, Me.TextBox463, Me.TextBox464, Me.TextBox465, Me.TextBox466, Me.TextBox467, Me.TextBox474, Me.TextBox470, Me.TextBox468, Me.TextBox469, Me.TextBox473, Me.TextBox471, Me.TextBox472, Me.TextBox481, Me.TextBox477, Me.TextBox475, Me.TextBox476, Me.TextBox480, Me.TextBox478, Me.TextBox479, Me.TextBox488, Me.TextBox484, Me.TextBox482, Me.TextBox483, Me.TextBox487, Me.TextBox485, Me.TextBox486, Me.TextBox495, Me.TextBox491, Me.TextBox489, Me.TextBox490, Me.TextBox494, Me.TextBox492, Me.TextBox493, Me.TextBox502, Me.TextBox498, Me.TextBox496, Me.TextBox497, Me.TextBox501, Me.TextBox499, Me.TextBox500, Me.TextBox509, Me.TextBox505, Me.TextBox503, Me.TextBox504, Me.TextBox508, Me.TextBox506, Me.TextBox507, Me.TextBox516, Me.TextBox512, Me.TextBox510, Me.TextBox511, Me.TextBox515, Me.TextBox513, Me.TextBox514, Me.TextBox525, Me.TextBox519, Me.TextBox517, Me.TextBox518, Me.TextBox524, Me.TextBox522, Me.TextBox523, Me.TextBox532, Me.TextBox528, Me.TextBox526, Me.TextBox527, Me.TextBox531, Me.TextBox529, Me.TextBox530, Me.TextBox539, Me.TextBox535, Me.TextBox533, Me.TextBox534, Me.TextBox538, Me.TextBox536, Me.TextBox537, Me.TextBox546, Me.TextBox542, Me.TextBox540, Me.TextBox541, Me.TextBox545, Me.TextBox543, Me.TextBox544, Me.TextBox553, Me.TextBox549, Me.TextBox547, Me.TextBox548, Me.TextBox552, Me.TextBox550, Me.TextBox551, Me.TextBox554})
        Me.Table3.KeepTogether = False
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.018703637644648552R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table3.Name = "Table3"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table3.RowGroups.Add(detailTableGroup)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.681291580200195R), Telerik.Reporting.Drawing.Unit.Cm(1.7060950994491577R))
        Me.Table3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    End Sub
End Class
End Namespace
