Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart10()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group232 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'tableGroup
        '
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox606
        '
        'tableGroup1
        '
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox607
        '
        'group6
        '
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox608
        '
        'group4
        '
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox609
        '
        'group3
        '
        group3.ChildGroups.Add(group6)
        group3.ChildGroups.Add(group4)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox610
        '
        'group8
        '
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox611
        '
        'group11
        '
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox612
        '
        'group7
        '
        group7.ChildGroups.Add(group8)
        group7.ChildGroups.Add(group11)
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox613
        '
        'group20
        '
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox615
        '
        'group23
        '
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox616
        '
        'group19
        '
        group19.ChildGroups.Add(group20)
        group19.ChildGroups.Add(group23)
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox617
        '
        'group26
        '
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox618
        '
        'group29
        '
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox619
        '
        'group25
        '
        group25.ChildGroups.Add(group26)
        group25.ChildGroups.Add(group29)
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox620
        '
        'tableGroup2
        '
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group7)
        tableGroup2.ChildGroups.Add(group19)
        tableGroup2.ChildGroups.Add(group25)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox614
        '
        'group30
        '
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox622
        '
        'group33
        '
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox623
        '
        'group16
        '
        group16.ChildGroups.Add(group30)
        group16.ChildGroups.Add(group33)
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox624
        '
        'group36
        '
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox625
        '
        'group39
        '
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox626
        '
        'group35
        '
        group35.ChildGroups.Add(group36)
        group35.ChildGroups.Add(group39)
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox627
        '
        'group49
        '
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox629
        '
        'group52
        '
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox630
        '
        'group47
        '
        group47.ChildGroups.Add(group49)
        group47.ChildGroups.Add(group52)
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox631
        '
        'group55
        '
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox632
        '
        'group153
        '
        group153.Name = "group153"
        group153.ReportItem = Me.TextBox633
        '
        'group54
        '
        group54.ChildGroups.Add(group55)
        group54.ChildGroups.Add(group153)
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox634
        '
        'group15
        '
        group15.ChildGroups.Add(group16)
        group15.ChildGroups.Add(group35)
        group15.ChildGroups.Add(group47)
        group15.ChildGroups.Add(group54)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox628
        '
        'group162
        '
        group162.Name = "group162"
        group162.ReportItem = Me.TextBox636
        '
        'group165
        '
        group165.Name = "group165"
        group165.ReportItem = Me.TextBox637
        '
        'group161
        '
        group161.ChildGroups.Add(group162)
        group161.ChildGroups.Add(group165)
        group161.Name = "group161"
        group161.ReportItem = Me.TextBox638
        '
        'group168
        '
        group168.Name = "group168"
        group168.ReportItem = Me.TextBox639
        '
        'group171
        '
        group171.Name = "group171"
        group171.ReportItem = Me.TextBox640
        '
        'group167
        '
        group167.ChildGroups.Add(group168)
        group167.ChildGroups.Add(group171)
        group167.Name = "group167"
        group167.ReportItem = Me.TextBox641
        '
        'group180
        '
        group180.Name = "group180"
        group180.ReportItem = Me.TextBox643
        '
        'group183
        '
        group183.Name = "group183"
        group183.ReportItem = Me.TextBox644
        '
        'group179
        '
        group179.ChildGroups.Add(group180)
        group179.ChildGroups.Add(group183)
        group179.Name = "group179"
        group179.ReportItem = Me.TextBox645
        '
        'group186
        '
        group186.Name = "group186"
        group186.ReportItem = Me.TextBox646
        '
        'group189
        '
        group189.Name = "group189"
        group189.ReportItem = Me.TextBox647
        '
        'group185
        '
        group185.ChildGroups.Add(group186)
        group185.ChildGroups.Add(group189)
        group185.Name = "group185"
        group185.ReportItem = Me.TextBox648
        '
        'group160
        '
        group160.ChildGroups.Add(group161)
        group160.ChildGroups.Add(group167)
        group160.ChildGroups.Add(group179)
        group160.ChildGroups.Add(group185)
        group160.Name = "group160"
        group160.ReportItem = Me.TextBox642
        '
        'group198
        '
        group198.Name = "group198"
        group198.ReportItem = Me.TextBox650
        '
        'group201
        '
        group201.Name = "group201"
        group201.ReportItem = Me.TextBox651
        '
        'group197
        '
        group197.ChildGroups.Add(group198)
        group197.ChildGroups.Add(group201)
        group197.Name = "group197"
        group197.ReportItem = Me.TextBox652
        '
        'group204
        '
        group204.Name = "group204"
        group204.ReportItem = Me.TextBox653
        '
        'group207
        '
        group207.Name = "group207"
        group207.ReportItem = Me.TextBox654
        '
        'group203
        '
        group203.ChildGroups.Add(group204)
        group203.ChildGroups.Add(group207)
        group203.Name = "group203"
        group203.ReportItem = Me.TextBox655
        '
        'group216
        '
        group216.Name = "group216"
        group216.ReportItem = Me.TextBox657
        '
        'group219
        '
        group219.Name = "group219"
        group219.ReportItem = Me.TextBox658
        '
        'group215
        '
        group215.ChildGroups.Add(group216)
        group215.ChildGroups.Add(group219)
        group215.Name = "group215"
        group215.ReportItem = Me.TextBox659
        '
        'group222
        '
        group222.Name = "group222"
        group222.ReportItem = Me.TextBox660
        '
        'group225
        '
        group225.Name = "group225"
        group225.ReportItem = Me.TextBox661
        '
        'group221
        '
        group221.ChildGroups.Add(group222)
        group221.ChildGroups.Add(group225)
        group221.Name = "group221"
        group221.ReportItem = Me.TextBox662
        '
        'group196
        '
        group196.ChildGroups.Add(group197)
        group196.ChildGroups.Add(group203)
        group196.ChildGroups.Add(group215)
        group196.ChildGroups.Add(group221)
        group196.Name = "group196"
        group196.ReportItem = Me.TextBox656
        '
        'group24
        '
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox664
        '
        'group31
        '
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox665
        '
        'group22
        '
        group22.ChildGroups.Add(group24)
        group22.ChildGroups.Add(group31)
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox666
        '
        'group37
        '
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox667
        '
        'group43
        '
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox668
        '
        'group34
        '
        group34.ChildGroups.Add(group37)
        group34.ChildGroups.Add(group43)
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox669
        '
        'group32
        '
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox671
        '
        'group44
        '
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox672
        '
        'group28
        '
        group28.ChildGroups.Add(group32)
        group28.ChildGroups.Add(group44)
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox673
        '
        'group51
        '
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox674
        '
        'group57
        '
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox675
        '
        'group50
        '
        group50.ChildGroups.Add(group51)
        group50.ChildGroups.Add(group57)
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox676
        '
        'group21
        '
        group21.ChildGroups.Add(group22)
        group21.ChildGroups.Add(group34)
        group21.ChildGroups.Add(group28)
        group21.ChildGroups.Add(group50)
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox670
        '
        'group48
        '
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox678
        '
        'group58
        '
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox679
        '
        'group40
        '
        group40.ChildGroups.Add(group48)
        group40.ChildGroups.Add(group58)
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox680
        '
        'group61
        '
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox681
        '
        'group64
        '
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox682
        '
        'group60
        '
        group60.ChildGroups.Add(group61)
        group60.ChildGroups.Add(group64)
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox683
        '
        'group59
        '
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox685
        '
        'group65
        '
        group65.Name = "group65"
        group65.ReportItem = Me.TextBox686
        '
        'group56
        '
        group56.ChildGroups.Add(group59)
        group56.ChildGroups.Add(group65)
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox687
        '
        'group68
        '
        group68.Name = "group68"
        group68.ReportItem = Me.TextBox688
        '
        'group71
        '
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox689
        '
        'group67
        '
        group67.ChildGroups.Add(group68)
        group67.ChildGroups.Add(group71)
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox690
        '
        'group38
        '
        group38.ChildGroups.Add(group40)
        group38.ChildGroups.Add(group60)
        group38.ChildGroups.Add(group56)
        group38.ChildGroups.Add(group67)
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox684
        '
        'group232
        '
        group232.Name = "group232"
        group232.ReportItem = Me.TextBox692
        '
        'Table5
        '
        Me.Table5.ColumnGroups.Add(tableGroup)
        Me.Table5.ColumnGroups.Add(tableGroup1)
        Me.Table5.ColumnGroups.Add(tableGroup2)
        Me.Table5.ColumnGroups.Add(group15)
        Me.Table5.ColumnGroups.Add(group160)
        Me.Table5.ColumnGroups.Add(group196)
        Me.Table5.ColumnGroups.Add(group21)
        Me.Table5.ColumnGroups.Add(group38)
        Me.Table5.ColumnGroups.Add(group232)
        Me.Table5.ColumnHeadersPrintOnEveryPage = True
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox555, Me.TextBox556, Me.TextBox557, Me.TextBox558, Me.TextBox559, Me.TextBox560, Me.TextBox561, Me.TextBox562, Me.TextBox563, Me.TextBox564, Me.TextBox565, Me.TextBox566, Me.TextBox567, Me.TextBox568, Me.TextBox569, Me.TextBox570, Me.TextBox571, Me.TextBox572, Me.TextBox573, Me.TextBox574, Me.TextBox575, Me.TextBox576, Me.TextBox577, Me.TextBox578, Me.TextBox579, Me.TextBox580, Me.TextBox581, Me.TextBox582, Me.TextBox583, Me.TextBox584, Me.TextBox585, Me.TextBox586, Me.TextBox587, Me.TextBox588, Me.TextBox589, Me.TextBox590, Me.TextBox591, Me.TextBox592, Me.TextBox593, Me.TextBox594, Me.TextBox595, Me.TextBox596, Me.TextBox597, Me.TextBox598, Me.TextBox599, Me.TextBox600, Me.TextBox601, Me.TextBox602, Me.TextBox603, Me.TextBox604, Me.TextBox605, Me.TextBox606, Me.TextBox607, Me.TextBox614, Me.TextBox610, Me.TextBox608, Me.TextBox609, Me.TextBox613, Me.TextBox611, Me.TextBox612, Me.TextBox617, Me.TextBox615, Me.TextBox616, Me.TextBox620, Me.TextBox618, Me.TextBox619, Me.TextBox628, Me.TextBox624, Me.TextBox622, Me.TextBox623, Me.TextBox627, Me.TextBox625, Me.TextBox626, Me.TextBox631, Me.TextBox629, Me.TextBox630, Me.TextBox634, Me.TextBox632, Me.TextBox633, Me.TextBox642, Me.TextBox638, Me.TextBox636, Me.TextBox637, Me.TextBox641, Me.TextBox639, Me.TextBox640, Me.TextBox645, Me.TextBox643, Me.TextBox644, Me.TextBox648, Me.TextBox646, Me.TextBox647, Me.TextBox656, Me.TextBox652, Me.TextBox650, Me.TextBox651, Me.TextBox655, Me.TextBox653, Me.TextBox654, Me.TextBox659, Me.TextBox657, Me.TextBox658, Me.TextBox662, Me.TextBox660, Me.TextBox661, Me.TextBox670, Me.TextBox666, Me.TextBox664, Me.TextBox665, Me.TextBox669, Me.TextBox667, Me.TextBox668, Me.TextBox673, Me.TextBox671, Me.TextBox672, Me.TextBox676, Me.TextBox674, Me.TextBox675, Me.TextBox684, Me.TextBox680, Me.TextBox678, Me.TextBox679, Me.TextBox683, Me.TextBox681, Me.TextBox682, Me.TextBox687, Me.TextBox685, Me.TextBox686, Me.TextBox690, Me.TextBox688, Me.TextBox689, Me.TextBox692})
        Me.Table5.KeepTogether = False
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R))
        Me.Table5.Name = "Table5"
        '
        'detailTableGroup
        '
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table5.RowGroups.Add(detailTableGroup)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68128776550293R), Telerik.Reporting.Drawing.Unit.Cm(1.706295371055603R))
        Me.Table5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double

    End Sub
End Class
End Namespace
