Namespace Relatorios.Alunos
Partial Public Class Subreport_P071
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart9()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group129 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group132 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group157 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group158 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group170 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group175 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group176 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group181 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group182 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group188 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group190 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group193 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group184 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group206 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'tableGroup
        '
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox284
        '
        'group2
        '
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox285
        '
        'group3
        '
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox286
        '
        'group5
        '
        group5.ChildGroups.Add(group2)
        group5.ChildGroups.Add(group3)
        group5.Name = "group5"
        group5.ReportItem = Me.txtTituloFI_16
        '
        'group8
        '
        group8.ChildGroups.Add(group5)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox167
        '
        'group11
        '
        group11.ChildGroups.Add(group8)
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox124
        '
        'group13
        '
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox290
        '
        'group10
        '
        group10.ChildGroups.Add(group13)
        group10.Name = "group10"
        group10.ReportItem = Me.txtFI16
        '
        'group7
        '
        group7.ChildGroups.Add(group10)
        group7.Name = "group7"
        group7.ReportItem = Me.txtFIFJ16
        '
        'group4
        '
        group4.ChildGroups.Add(group7)
        group4.Name = "group4"
        group4.ReportItem = Me.txtTempos16
        '
        'tableGroup1
        '
        tableGroup1.ChildGroups.Add(group11)
        tableGroup1.ChildGroups.Add(group4)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.txtDisc16
        '
        'group14
        '
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox295
        '
        'group19
        '
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox299
        '
        'group12
        '
        group12.ChildGroups.Add(group14)
        group12.ChildGroups.Add(group19)
        group12.Name = "group12"
        group12.ReportItem = Me.txtTituloFI_17
        '
        'group9
        '
        group9.ChildGroups.Add(group12)
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox168
        '
        'group6
        '
        group6.ChildGroups.Add(group9)
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox130
        '
        'group24
        '
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox303
        '
        'group23
        '
        group23.ChildGroups.Add(group24)
        group23.Name = "group23"
        group23.ReportItem = Me.txtFI17
        '
        'group22
        '
        group22.ChildGroups.Add(group23)
        group22.Name = "group22"
        group22.ReportItem = Me.txtFIFJ17
        '
        'group21
        '
        group21.ChildGroups.Add(group22)
        group21.Name = "group21"
        group21.ReportItem = Me.txtTempos17
        '
        'group1
        '
        group1.ChildGroups.Add(group6)
        group1.ChildGroups.Add(group21)
        group1.Name = "group1"
        group1.ReportItem = Me.txtDisc17
        '
        'group27
        '
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox308
        '
        'group32
        '
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox312
        '
        'group26
        '
        group26.ChildGroups.Add(group27)
        group26.ChildGroups.Add(group32)
        group26.Name = "group26"
        group26.ReportItem = Me.txtTituloFI_18
        '
        'group25
        '
        group25.ChildGroups.Add(group26)
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox169
        '
        'group20
        '
        group20.ChildGroups.Add(group25)
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox131
        '
        'group37
        '
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox316
        '
        'group36
        '
        group36.ChildGroups.Add(group37)
        group36.Name = "group36"
        group36.ReportItem = Me.txtFI18
        '
        'group35
        '
        group35.ChildGroups.Add(group36)
        group35.Name = "group35"
        group35.ReportItem = Me.txtFIFJ18
        '
        'group34
        '
        group34.ChildGroups.Add(group35)
        group34.Name = "group34"
        group34.ReportItem = Me.txtTempos18
        '
        'group15
        '
        group15.ChildGroups.Add(group20)
        group15.ChildGroups.Add(group34)
        group15.Name = "group15"
        group15.ReportItem = Me.txtDisc18
        '
        'group40
        '
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox321
        '
        'group45
        '
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox325
        '
        'group39
        '
        group39.ChildGroups.Add(group40)
        group39.ChildGroups.Add(group45)
        group39.Name = "group39"
        group39.ReportItem = Me.txtTituloFI_19
        '
        'group38
        '
        group38.ChildGroups.Add(group39)
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox172
        '
        'group33
        '
        group33.ChildGroups.Add(group38)
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox135
        '
        'group50
        '
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox329
        '
        'group49
        '
        group49.ChildGroups.Add(group50)
        group49.Name = "group49"
        group49.ReportItem = Me.txtFI19
        '
        'group48
        '
        group48.ChildGroups.Add(group49)
        group48.Name = "group48"
        group48.ReportItem = Me.txtFIFJ19
        '
        'group47
        '
        group47.ChildGroups.Add(group48)
        group47.Name = "group47"
        group47.ReportItem = Me.txtTempos19
        '
        'group28
        '
        group28.ChildGroups.Add(group33)
        group28.ChildGroups.Add(group47)
        group28.Name = "group28"
        group28.ReportItem = Me.txtDisc19
        '
        'group53
        '
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox334
        '
        'group58
        '
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox338
        '
        'group52
        '
        group52.ChildGroups.Add(group53)
        group52.ChildGroups.Add(group58)
        group52.Name = "group52"
        group52.ReportItem = Me.txtTituloFI_20
        '
        'group51
        '
        group51.ChildGroups.Add(group52)
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox178
        '
        'group46
        '
        group46.ChildGroups.Add(group51)
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox136
        '
        'group63
        '
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox342
        '
        'group62
        '
        group62.ChildGroups.Add(group63)
        group62.Name = "group62"
        group62.ReportItem = Me.txtFI20
        '
        'group61
        '
        group61.ChildGroups.Add(group62)
        group61.Name = "group61"
        group61.ReportItem = Me.txtFIFJ20
        '
        'group60
        '
        group60.ChildGroups.Add(group61)
        group60.Name = "group60"
        group60.ReportItem = Me.txtTempos20
        '
        'group41
        '
        group41.ChildGroups.Add(group46)
        group41.ChildGroups.Add(group60)
        group41.Name = "group41"
        group41.ReportItem = Me.txtDisc20
        '
        'group66
        '
        group66.Name = "group66"
        group66.ReportItem = Me.TextBox347
        '
        'group71
        '
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox351
        '
        'group65
        '
        group65.ChildGroups.Add(group66)
        group65.ChildGroups.Add(group71)
        group65.Name = "group65"
        group65.ReportItem = Me.txtTituloFI_21
        '
        'group64
        '
        group64.ChildGroups.Add(group65)
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox179
        '
        'group59
        '
        group59.ChildGroups.Add(group64)
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox137
        '
        'group76
        '
        group76.Name = "group76"
        group76.ReportItem = Me.TextBox355
        '
        'group75
        '
        group75.ChildGroups.Add(group76)
        group75.Name = "group75"
        group75.ReportItem = Me.txtFI21
        '
        'group74
        '
        group74.ChildGroups.Add(group75)
        group74.Name = "group74"
        group74.ReportItem = Me.txtFIFJ21
        '
        'group73
        '
        group73.ChildGroups.Add(group74)
        group73.Name = "group73"
        group73.ReportItem = Me.txtTempos21
        '
        'group54
        '
        group54.ChildGroups.Add(group59)
        group54.ChildGroups.Add(group73)
        group54.Name = "group54"
        group54.ReportItem = Me.txtDisc21
        '
        'group79
        '
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox360
        '
        'group84
        '
        group84.Name = "group84"
        group84.ReportItem = Me.TextBox364
        '
        'group78
        '
        group78.ChildGroups.Add(group79)
        group78.ChildGroups.Add(group84)
        group78.Name = "group78"
        group78.ReportItem = Me.txtTituloFI_22
        '
        'group77
        '
        group77.ChildGroups.Add(group78)
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox183
        '
        'group72
        '
        group72.ChildGroups.Add(group77)
        group72.Name = "group72"
        group72.ReportItem = Me.TextBox140
        '
        'group89
        '
        group89.Name = "group89"
        group89.ReportItem = Me.TextBox368
        '
        'group88
        '
        group88.ChildGroups.Add(group89)
        group88.Name = "group88"
        group88.ReportItem = Me.txtFI22
        '
        'group87
        '
        group87.ChildGroups.Add(group88)
        group87.Name = "group87"
        group87.ReportItem = Me.txtFIFJ22
        '
        'group86
        '
        group86.ChildGroups.Add(group87)
        group86.Name = "group86"
        group86.ReportItem = Me.txtTempos22
        '
        'group67
        '
        group67.ChildGroups.Add(group72)
        group67.ChildGroups.Add(group86)
        group67.Name = "group67"
        group67.ReportItem = Me.txtDisc22
        '
        'group92
        '
        group92.Name = "group92"
        group92.ReportItem = Me.TextBox373
        '
        'group97
        '
        group97.Name = "group97"
        group97.ReportItem = Me.TextBox377
        '
        'group91
        '
        group91.ChildGroups.Add(group92)
        group91.ChildGroups.Add(group97)
        group91.Name = "group91"
        group91.ReportItem = Me.txtTituloFI_23
        '
        'group90
        '
        group90.ChildGroups.Add(group91)
        group90.Name = "group90"
        group90.ReportItem = Me.TextBox184
        '
        'group85
        '
        group85.ChildGroups.Add(group90)
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox147
        '
        'group102
        '
        group102.Name = "group102"
        group102.ReportItem = Me.TextBox381
        '
        'group101
        '
        group101.ChildGroups.Add(group102)
        group101.Name = "group101"
        group101.ReportItem = Me.txtFI23
        '
        'group100
        '
        group100.ChildGroups.Add(group101)
        group100.Name = "group100"
        group100.ReportItem = Me.txtFIFJ23
        '
        'group99
        '
        group99.ChildGroups.Add(group100)
        group99.Name = "group99"
        group99.ReportItem = Me.txtTempos23
        '
        'group80
        '
        group80.ChildGroups.Add(group85)
        group80.ChildGroups.Add(group99)
        group80.Name = "group80"
        group80.ReportItem = Me.txtDisc23
        '
        'group105
        '
        group105.Name = "group105"
        group105.ReportItem = Me.TextBox386
        '
        'group110
        '
        group110.Name = "group110"
        group110.ReportItem = Me.TextBox390
        '
        'group104
        '
        group104.ChildGroups.Add(group105)
        group104.ChildGroups.Add(group110)
        group104.Name = "group104"
        group104.ReportItem = Me.txtTituloFI_24
        '
        'group103
        '
        group103.ChildGroups.Add(group104)
        group103.Name = "group103"
        group103.ReportItem = Me.TextBox185
        '
        'group98
        '
        group98.ChildGroups.Add(group103)
        group98.Name = "group98"
        group98.ReportItem = Me.TextBox148
        '
        'group115
        '
        group115.Name = "group115"
        group115.ReportItem = Me.TextBox394
        '
        'group114
        '
        group114.ChildGroups.Add(group115)
        group114.Name = "group114"
        group114.ReportItem = Me.txtFI24
        '
        'group113
        '
        group113.ChildGroups.Add(group114)
        group113.Name = "group113"
        group113.ReportItem = Me.txtFIFJ24
        '
        'group112
        '
        group112.ChildGroups.Add(group113)
        group112.Name = "group112"
        group112.ReportItem = Me.txtTempos24
        '
        'group93
        '
        group93.ChildGroups.Add(group98)
        group93.ChildGroups.Add(group112)
        group93.Name = "group93"
        group93.ReportItem = Me.txtDisc24
        '
        'group120
        '
        group120.Name = "group120"
        group120.ReportItem = Me.TextBox399
        '
        'group123
        '
        group123.Name = "group123"
        group123.ReportItem = Me.TextBox403
        '
        'group119
        '
        group119.ChildGroups.Add(group120)
        group119.ChildGroups.Add(group123)
        group119.Name = "group119"
        group119.ReportItem = Me.txtTituloFI_25
        '
        'group118
        '
        group118.ChildGroups.Add(group119)
        group118.Name = "group118"
        group118.ReportItem = Me.TextBox188
        '
        'group117
        '
        group117.ChildGroups.Add(group118)
        group117.Name = "group117"
        group117.ReportItem = Me.TextBox149
        '
        'group128
        '
        group128.Name = "group128"
        group128.ReportItem = Me.TextBox407
        '
        'group127
        '
        group127.ChildGroups.Add(group128)
        group127.Name = "group127"
        group127.ReportItem = Me.txtFI25
        '
        'group126
        '
        group126.ChildGroups.Add(group127)
        group126.Name = "group126"
        group126.ReportItem = Me.txtFIFJ25
        '
        'group125
        '
        group125.ChildGroups.Add(group126)
        group125.Name = "group125"
        group125.ReportItem = Me.txtTempos25
        '
        'group116
        '
        group116.ChildGroups.Add(group117)
        group116.ChildGroups.Add(group125)
        group116.Name = "group116"
        group116.ReportItem = Me.txtDisc25
        '
        'group131
        '
        group131.Name = "group131"
        group131.ReportItem = Me.TextBox412
        '
        'group136
        '
        group136.Name = "group136"
        group136.ReportItem = Me.TextBox416
        '
        'group130
        '
        group130.ChildGroups.Add(group131)
        group130.ChildGroups.Add(group136)
        group130.Name = "group130"
        group130.ReportItem = Me.txtTituloFI_26
        '
        'group129
        '
        group129.ChildGroups.Add(group130)
        group129.Name = "group129"
        group129.ReportItem = Me.TextBox194
        '
        'group124
        '
        group124.ChildGroups.Add(group129)
        group124.Name = "group124"
        group124.ReportItem = Me.TextBox152
        '
        'group141
        '
        group141.Name = "group141"
        group141.ReportItem = Me.TextBox420
        '
        'group140
        '
        group140.ChildGroups.Add(group141)
        group140.Name = "group140"
        group140.ReportItem = Me.txtFI26
        '
        'group139
        '
        group139.ChildGroups.Add(group140)
        group139.Name = "group139"
        group139.ReportItem = Me.txtFIFJ26
        '
        'group138
        '
        group138.ChildGroups.Add(group139)
        group138.Name = "group138"
        group138.ReportItem = Me.txtTempos26
        '
        'group106
        '
        group106.ChildGroups.Add(group124)
        group106.ChildGroups.Add(group138)
        group106.Name = "group106"
        group106.ReportItem = Me.txtDisc26
        '
        'group144
        '
        group144.Name = "group144"
        group144.ReportItem = Me.TextBox425
        '
        'group149
        '
        group149.Name = "group149"
        group149.ReportItem = Me.TextBox429
        '
        'group143
        '
        group143.ChildGroups.Add(group144)
        group143.ChildGroups.Add(group149)
        group143.Name = "group143"
        group143.ReportItem = Me.txtTituloFI_27
        '
        'group142
        '
        group142.ChildGroups.Add(group143)
        group142.Name = "group142"
        group142.ReportItem = Me.TextBox195
        '
        'group137
        '
        group137.ChildGroups.Add(group142)
        group137.Name = "group137"
        group137.ReportItem = Me.TextBox153
        '
        'group154
        '
        group154.Name = "group154"
        group154.ReportItem = Me.TextBox433
        '
        'group153
        '
        group153.ChildGroups.Add(group154)
        group153.Name = "group153"
        group153.ReportItem = Me.txtFI27
        '
        'group152
        '
        group152.ChildGroups.Add(group153)
        group152.Name = "group152"
        group152.ReportItem = Me.txtFIFJ27
        '
        'group151
        '
        group151.ChildGroups.Add(group152)
        group151.Name = "group151"
        group151.ReportItem = Me.txtTempos27
        '
        'group132
        '
        group132.ChildGroups.Add(group137)
        group132.ChildGroups.Add(group151)
        group132.Name = "group132"
        group132.ReportItem = Me.txtDisc27
        '
        'group157
        '
        group157.Name = "group157"
        group157.ReportItem = Me.TextBox438
        '
        'group162
        '
        group162.Name = "group162"
        group162.ReportItem = Me.TextBox442
        '
        'group156
        '
        group156.ChildGroups.Add(group157)
        group156.ChildGroups.Add(group162)
        group156.Name = "group156"
        group156.ReportItem = Me.txtTituloFI_28
        '
        'group155
        '
        group155.ChildGroups.Add(group156)
        group155.Name = "group155"
        group155.ReportItem = Me.TextBox199
        '
        'group150
        '
        group150.ChildGroups.Add(group155)
        group150.Name = "group150"
        group150.ReportItem = Me.TextBox156
        '
        'group167
        '
        group167.Name = "group167"
        group167.ReportItem = Me.TextBox446
        '
        'group166
        '
        group166.ChildGroups.Add(group167)
        group166.Name = "group166"
        group166.ReportItem = Me.txtFI28
        '
        'group165
        '
        group165.ChildGroups.Add(group166)
        group165.Name = "group165"
        group165.ReportItem = Me.txtFIFJ28
        '
        'group164
        '
        group164.ChildGroups.Add(group165)
        group164.Name = "group164"
        group164.ReportItem = Me.txtTempos28
        '
        'group145
        '
        group145.ChildGroups.Add(group150)
        group145.ChildGroups.Add(group164)
        group145.Name = "group145"
        group145.ReportItem = Me.txtDisc28
        '
        'group170
        '
        group170.Name = "group170"
        group170.ReportItem = Me.TextBox451
        '
        'group175
        '
        group175.Name = "group175"
        group175.ReportItem = Me.TextBox455
        '
        'group169
        '
        group169.ChildGroups.Add(group170)
        group169.ChildGroups.Add(group175)
        group169.Name = "group169"
        group169.ReportItem = Me.txtTituloFI_29
        '
        'group168
        '
        group168.ChildGroups.Add(group169)
        group168.Name = "group168"
        group168.ReportItem = Me.TextBox200
        '
        'group163
        '
        group163.ChildGroups.Add(group168)
        group163.Name = "group163"
        group163.ReportItem = Me.TextBox162
        '
        'group180
        '
        group180.Name = "group180"
        group180.ReportItem = Me.TextBox459
        '
        'group179
        '
        group179.ChildGroups.Add(group180)
        group179.Name = "group179"
        group179.ReportItem = Me.txtFI29
        '
        'group178
        '
        group178.ChildGroups.Add(group179)
        group178.Name = "group178"
        group178.ReportItem = Me.txtFIFJ29
        '
        'group177
        '
        group177.ChildGroups.Add(group178)
        group177.Name = "group177"
        group177.ReportItem = Me.txtTempos29
        '
        'group158
        '
        group158.ChildGroups.Add(group163)
        group158.ChildGroups.Add(group177)
        group158.Name = "group158"
        group158.ReportItem = Me.txtDisc29
        '
        'group183
        '
        group183.Name = "group183"
        group183.ReportItem = Me.TextBox464
        '
        'group188
        '
        group188.Name = "group188"
        group188.ReportItem = Me.TextBox468
        '
        'group182
        '
        group182.ChildGroups.Add(group183)
        group182.ChildGroups.Add(group188)
        group182.Name = "group182"
        group182.ReportItem = Me.txtTituloFI_30
        '
        'group181
        '
        group181.ChildGroups.Add(group182)
        group181.Name = "group181"
        group181.ReportItem = Me.TextBox201
        '
        'group176
        '
        group176.ChildGroups.Add(group181)
        group176.Name = "group176"
        group176.ReportItem = Me.TextBox163
        '
        'group193
        '
        group193.Name = "group193"
        group193.ReportItem = Me.TextBox472
        '
        'group192
        '
        group192.ChildGroups.Add(group193)
        group192.Name = "group192"
        group192.ReportItem = Me.txtFI30
        '
        'group191
        '
        group191.ChildGroups.Add(group192)
        group191.Name = "group191"
        group191.ReportItem = Me.txtFIFJ30
        '
        'group190
        '
        group190.ChildGroups.Add(group191)
        group190.Name = "group190"
        group190.ReportItem = Me.txtTempos30
        '
        'group171
        '
        group171.ChildGroups.Add(group176)
        group171.ChildGroups.Add(group190)
        group171.Name = "group171"
        group171.ReportItem = Me.txtDisc30
        '
        'group196
        '
        group196.Name = "group196"
        group196.ReportItem = Me.TextBox477
        '
        'group201
        '
        group201.Name = "group201"
        group201.ReportItem = Me.TextBox478
        '
        'group206
        '
        group206.Name = "group206"
        group206.ReportItem = Me.TextBox479
        '
        'group184
        '
        group184.ChildGroups.Add(group196)
        group184.ChildGroups.Add(group201)
        group184.ChildGroups.Add(group206)
        group184.Name = "group184"
        group184.ReportItem = Me.TextBox480
        '
        'group189
        '
        group189.Name = "group189"
        group189.ReportItem = Me.TextBox481
        '
        'Table2
        '
        Me.Table2.ColumnGroups.Add(tableGroup)
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(group1)
        Me.Table2.ColumnGroups.Add(group15)
        Me.Table2.ColumnGroups.Add(group28)
        Me.Table2.ColumnGroups.Add(group41)
        Me.Table2.ColumnGroups.Add(group54)
        Me.Table2.ColumnGroups.Add(group67)
        Me.Table2.ColumnGroups.Add(group80)
        Me.Table2.ColumnGroups.Add(group93)
        Me.Table2.ColumnGroups.Add(group116)
        Me.Table2.ColumnGroups.Add(group106)
        Me.Table2.ColumnGroups.Add(group132)
        Me.Table2.ColumnGroups.Add(group145)
        Me.Table2.ColumnGroups.Add(group158)
        Me.Table2.ColumnGroups.Add(group171)
        Me.Table2.ColumnGroups.Add(group184)
        Me.Table2.ColumnGroups.Add(group189)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox70, Me.TextBox158, Me.TextBox209, Me.TextBox31, Me.TextBox102, Me.TextBox79, Me.TextBox118, Me.TextBox85, Me.TextBox159, Me.TextBox198, Me.TextBox86, Me.TextBox165, Me.TextBox213, Me.TextBox93, Me.TextBox166, Me.TextBox214, Me.TextBox94, Me.TextBox171, Me.TextBox219, Me.TextBox95, Me.TextBox173, Me.TextBox221, Me.TextBox101, Me.TextBox174, Me.TextBox222, Me.TextBox109, Me.TextBox175, Me.TextBox223, Me.TextBox110, Me.TextBox181, Me.TextBox225, Me.TextBox111, Me.TextBox182, Me.TextBox229, Me.TextBox117, Me.TextBox187, Me.TextBox235, Me.TextBox125, Me.TextBox189, Me.TextBox236, Me.TextBox126, Me.TextBox190, Me.TextBox237, Me.TextBox127, Me.TextBox191, Me.TextBox238, Me.TextBox133, Me.TextBox197, Me.TextBox239, Me.TextBox32, Me.TextBox284, Me.txtDisc16, Me.TextBox124, Me.TextBox167, Me.txtTituloFI_16, Me.TextBox285, Me.TextBox286, Me.txtTempos16, Me.txtFIFJ16, Me.txtFI16, Me.TextBox290, Me.txtDisc17, Me.TextBox130, Me.TextBox168, Me.txtTituloFI_17, Me.TextBox295, Me.TextBox299, Me.txtTempos17, Me.txtFIFJ17, Me.txtFI17, Me.TextBox303, Me.txtDisc18, Me.TextBox131, Me.TextBox169, Me.txtTituloFI_18, Me.TextBox308, Me.TextBox312, Me.txtTempos18, Me.txtFIFJ18, Me.txtFI18, Me.TextBox316, Me.txtDisc19, Me.TextBox135, Me.TextBox172, Me.txtTituloFI_19, Me.TextBox321, Me.TextBox325, Me.txtTempos19, Me.txtFIFJ19, Me.txtFI19, Me.TextBox329, Me.txtDisc20, Me.TextBox136, Me.TextBox178, Me.txtTituloFI_20, Me.TextBox334, Me.TextBox338, Me.txtTempos20, Me.txtFIFJ20, Me.txtFI20, Me.TextBox342, Me.txtDisc21, Me.TextBox137, Me.TextBox179, Me.txtTituloFI_21, Me.TextBox347, Me.TextBox351, Me.txtTempos21, Me.txtFIFJ21, Me.txtFI21, Me.TextBox355, Me.txtDisc22, Me.TextBox140, Me.TextBox183, Me.txtTituloFI_22, Me.TextBox360, Me.TextBox364, Me.txtTempos22, Me.txtFIFJ22, Me.txtFI22, Me.TextBox368, Me.txtDisc23, Me.TextBox147, Me.TextBox184, Me.txtTituloFI_23, Me.TextBox373, Me.TextBox377, Me.txtTempos23, Me.txtFIFJ23, Me.txtFI23, Me.TextBox381, Me.txtDisc24, Me.TextBox148, Me.TextBox185, Me.txtTituloFI_24, Me.TextBox386, Me.TextBox390, Me.txtTempos24, Me.txtFIFJ24, Me.txtFI24, Me.TextBox394, Me.txtDisc25, Me.TextBox149, Me.TextBox188, Me.txtTituloFI_25, Me.TextBox399, Me.TextBox403, Me.txtTempos25, Me.txtFIFJ25, Me.txtFI25, Me.TextBox407, Me.txtDisc26, Me.TextBox152, Me.TextBox194, Me.txtTituloFI_26, Me.TextBox412, Me.TextBox416, Me.txtTempos26, Me.txtFIFJ26, Me.txtFI26, Me.TextBox420, Me.txtDisc27, Me.TextBox153, Me.TextBox195, Me.txtTituloFI_27, Me.TextBox425, Me.TextBox429, Me.txtTempos27, Me.txtFIFJ27, Me.txtFI27, Me.TextBox433, Me.txtDisc28, Me.TextBox156, Me.TextBox199, Me.txtTituloFI_28, Me.TextBox438, Me.TextBox442, Me.txtTempos28, Me.txtFIFJ28, Me.txtFI28, Me.TextBox446, Me.txtDisc29, Me.TextBox162, Me.TextBox200, Me.txtTituloFI_29, Me.TextBox451, Me.TextBox455, Me.txtTempos29, Me.txtFIFJ29, Me.txtFI29, Me.TextBox459, Me.txtDisc30, Me.TextBox163, Me.TextBox201, Me.txtTituloFI_30, Me.TextBox464, Me.TextBox468, Me.txtTempos30, Me.txtFIFJ30, Me.txtFI30, Me.TextBox472, Me.TextBox480, Me.TextBox477, Me.TextBox478, Me.TextBox479, Me.TextBox481})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table2.Name = "Table2"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(detailTableGroup)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.99397659301758R), Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "=VerificaSeEZero(Fields.FJ_16)"
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox158.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox158.Style.Color = System.Drawing.Color.Black
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "=VerificaSeEZero(Fields.FI_16)"
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox209.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Color = System.Drawing.Color.Black
        Me.TextBox209.Style.Font.Bold = True
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "=VerificaSeEZero(Fields.FT_16)"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "=VerificaSeEZero(Fields.FJ_17)"
        '
        'TextBox102
        '
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox102.Style.Color = System.Drawing.Color.Black
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    End Sub

End Class
End Namespace
