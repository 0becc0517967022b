Namespace Relatorios.Alunos
Partial Class Subreport_P071
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"

    Private Sub InitializeComponentPart13()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group129 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group132 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group157 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group158 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group170 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group175 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group176 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group181 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group182 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group188 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group190 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group193 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group184 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group206 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup

        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999983310699463!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.54999983310699463!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.80000132322311401!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.550000071525574!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.550000071525574!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.80000048875808716!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.550000071525574!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.550000071525574!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.80000048875808716!)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.3439593315124512!)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5!)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox134)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox91)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox107)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox123)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox139)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox141)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox142)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox143)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox151)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox155)
        Me.Table1.Body.SetCellContent(0, 47, Me.TextBox157)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox203)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox97)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox145)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox161)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox177)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox193)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox205)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox206)
        Me.Table1.Body.SetCellContent(0, 49, Me.TextBox372)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox240)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 48, Me.TextBox298)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox16
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox3
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox38
        group5.ChildGroups.Add(group2)
        group5.ChildGroups.Add(group3)
        group5.Name = "group5"
        group5.ReportItem = Me.txtTituloFI_1
        group8.ChildGroups.Add(group5)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox14
        group11.ChildGroups.Add(group8)
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox11
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox5
        group10.ChildGroups.Add(group13)
        group10.Name = "group10"
        group10.ReportItem = Me.txtFI1
        group7.ChildGroups.Add(group10)
        group7.Name = "group7"
        group7.ReportItem = Me.txtFIFJ1
        group4.ChildGroups.Add(group7)
        group4.Name = "group4"
        group4.ReportItem = Me.txtTempos1
        tableGroup1.ChildGroups.Add(group11)
        tableGroup1.ChildGroups.Add(group4)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.txtDisc1
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox19
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox18
        group12.ChildGroups.Add(group14)
        group12.ChildGroups.Add(group19)
        group12.Name = "group12"
        group12.ReportItem = Me.txtTituloFI_2
        group9.ChildGroups.Add(group12)
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox72
        group6.ChildGroups.Add(group9)
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox23
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox26
        group23.ChildGroups.Add(group24)
        group23.Name = "group23"
        group23.ReportItem = Me.txtFI2
        group22.ChildGroups.Add(group23)
        group22.Name = "group22"
        group22.ReportItem = Me.txtFIFJ2
        group21.ChildGroups.Add(group22)
        group21.Name = "group21"
        group21.ReportItem = Me.txtTempos2
        group1.ChildGroups.Add(group6)
        group1.ChildGroups.Add(group21)
        group1.Name = "group1"
        group1.ReportItem = Me.txtDisc2
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox230
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox228
        group26.ChildGroups.Add(group27)
        group26.ChildGroups.Add(group32)
        group26.Name = "group26"
        group26.ReportItem = Me.txtTituloFI_3
        group25.ChildGroups.Add(group26)
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox12
        group20.ChildGroups.Add(group25)
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox9
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox234
        group36.ChildGroups.Add(group37)
        group36.Name = "group36"
        group36.ReportItem = Me.txtFI3
        group35.ChildGroups.Add(group36)
        group35.Name = "group35"
        group35.ReportItem = Me.txtFIFJ3
        group34.ChildGroups.Add(group35)
        group34.Name = "group34"
        group34.ReportItem = Me.txtTempos3
        group15.ChildGroups.Add(group20)
        group15.ChildGroups.Add(group34)
        group15.Name = "group15"
        group15.ReportItem = Me.txtDisc3
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox36
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox42
        group39.ChildGroups.Add(group40)
        group39.ChildGroups.Add(group45)
        group39.Name = "group39"
        group39.ReportItem = Me.txtTituloFI_4
        group38.ChildGroups.Add(group39)
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox34
        group33.ChildGroups.Add(group38)
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox24
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox48
        group49.ChildGroups.Add(group50)
        group49.Name = "group49"
        group49.ReportItem = Me.txtFI4
        group48.ChildGroups.Add(group49)
        group48.Name = "group48"
        group48.ReportItem = Me.txtFIFJ4
        group47.ChildGroups.Add(group48)
        group47.Name = "group47"
        group47.ReportItem = Me.txtTempos4
        group28.ChildGroups.Add(group33)
        group28.ChildGroups.Add(group47)
        group28.Name = "group28"
        group28.ReportItem = Me.txtDisc4
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox52
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox58
        group52.ChildGroups.Add(group53)
        group52.ChildGroups.Add(group58)
        group52.Name = "group52"
        group52.ReportItem = Me.txtTituloFI_5
        group51.ChildGroups.Add(group52)
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox50
        group46.ChildGroups.Add(group51)
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox25
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox64
        group62.ChildGroups.Add(group63)
        group62.Name = "group62"
        group62.ReportItem = Me.txtFI5
        group61.ChildGroups.Add(group62)
        group61.Name = "group61"
        group61.ReportItem = Me.txtFIFJ5
        group60.ChildGroups.Add(group61)
        group60.Name = "group60"
        group60.ReportItem = Me.txtTempos5
        group41.ChildGroups.Add(group46)
        group41.ChildGroups.Add(group60)
        group41.Name = "group41"
        group41.ReportItem = Me.txtDisc5
        group66.Name = "group66"
        group66.ReportItem = Me.TextBox68
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox74
        group65.ChildGroups.Add(group66)
        group65.ChildGroups.Add(group71)
        group65.Name = "group65"
        group65.ReportItem = Me.txtTituloFI_6
        group64.ChildGroups.Add(group65)
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox66
        group59.ChildGroups.Add(group64)
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox28
        group76.Name = "group76"
        group76.ReportItem = Me.TextBox80
        group75.ChildGroups.Add(group76)
        group75.Name = "group75"
        group75.ReportItem = Me.txtFI6
        group74.ChildGroups.Add(group75)
        group74.Name = "group74"
        group74.ReportItem = Me.txtFIFJ6
        group73.ChildGroups.Add(group74)
        group73.Name = "group73"
        group73.ReportItem = Me.txtTempos6
        group54.ChildGroups.Add(group59)
        group54.ChildGroups.Add(group73)
        group54.Name = "group54"
        group54.ReportItem = Me.txtDisc6
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox84
        group84.Name = "group84"
        group84.ReportItem = Me.TextBox90
        group78.ChildGroups.Add(group79)
        group78.ChildGroups.Add(group84)
        group78.Name = "group78"
        group78.ReportItem = Me.txtTituloFI_7
        group77.ChildGroups.Add(group78)
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox73
        group72.ChildGroups.Add(group77)
        group72.Name = "group72"
        group72.ReportItem = Me.TextBox39
        group89.Name = "group89"
        group89.ReportItem = Me.TextBox96
        group88.ChildGroups.Add(group89)
        group88.Name = "group88"
        group88.ReportItem = Me.txtFI7
        group87.ChildGroups.Add(group88)
        group87.Name = "group87"
        group87.ReportItem = Me.txtFIFJ7
        group86.ChildGroups.Add(group87)
        group86.Name = "group86"
        group86.ReportItem = Me.txtTempos7
        group67.ChildGroups.Add(group72)
        group67.ChildGroups.Add(group86)
        group67.Name = "group67"
        group67.ReportItem = Me.txtDisc7
        group92.Name = "group92"
        group92.ReportItem = Me.TextBox100
        group97.Name = "group97"
        group97.ReportItem = Me.TextBox106
        group91.ChildGroups.Add(group92)
        group91.ChildGroups.Add(group97)
        group91.Name = "group91"
        group91.ReportItem = Me.txtTituloFI_8
        group90.ChildGroups.Add(group91)
        group90.Name = "group90"
        group90.ReportItem = Me.TextBox76
        group85.ChildGroups.Add(group90)
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox40
        group102.Name = "group102"
        group102.ReportItem = Me.TextBox112
        group101.ChildGroups.Add(group102)
        group101.Name = "group101"
        group101.ReportItem = Me.txtFI8
        group100.ChildGroups.Add(group101)
        group100.Name = "group100"
        group100.ReportItem = Me.txtFIFJ8
        group99.ChildGroups.Add(group100)
        group99.Name = "group99"
        group99.ReportItem = Me.txtTempos8
        group80.ChildGroups.Add(group85)
        group80.ChildGroups.Add(group99)
        group80.Name = "group80"
        group80.ReportItem = Me.txtDisc8
        group105.Name = "group105"
        group105.ReportItem = Me.TextBox116
        group110.Name = "group110"
        group110.ReportItem = Me.TextBox122
        group104.ChildGroups.Add(group105)
        group104.ChildGroups.Add(group110)
        group104.Name = "group104"
        group104.ReportItem = Me.txtTituloFI_9
        group103.ChildGroups.Add(group104)
        group103.Name = "group103"
        group103.ReportItem = Me.TextBox82
        group98.ChildGroups.Add(group103)
        group98.Name = "group98"
        group98.ReportItem = Me.TextBox41
        group115.Name = "group115"
        group115.ReportItem = Me.TextBox128
        group114.ChildGroups.Add(group115)
        group114.Name = "group114"
        group114.ReportItem = Me.txtFI9
        group113.ChildGroups.Add(group114)
        group113.Name = "group113"
        group113.ReportItem = Me.txtFIFJ9
        group112.ChildGroups.Add(group113)
        group112.Name = "group112"
        group112.ReportItem = Me.txtTempos9
        group93.ChildGroups.Add(group98)
        group93.ChildGroups.Add(group112)
        group93.Name = "group93"
        group93.ReportItem = Me.txtDisc9
        group120.Name = "group120"
        group120.ReportItem = Me.TextBox132
        group123.Name = "group123"
        group123.ReportItem = Me.TextBox138
        group119.ChildGroups.Add(group120)
        group119.ChildGroups.Add(group123)
        group119.Name = "group119"
        group119.ReportItem = Me.txtTituloFI_10
        group118.ChildGroups.Add(group119)
        group118.Name = "group118"
        group118.ReportItem = Me.TextBox87
        group117.ChildGroups.Add(group118)
        group117.Name = "group117"
        group117.ReportItem = Me.TextBox44
        group128.Name = "group128"
        group128.ReportItem = Me.TextBox144
        group127.ChildGroups.Add(group128)
        group127.Name = "group127"
        group127.ReportItem = Me.txtFI10
        group126.ChildGroups.Add(group127)
        group126.Name = "group126"
        group126.ReportItem = Me.txtFIFJ10
        group125.ChildGroups.Add(group126)
        group125.Name = "group125"
        group125.ReportItem = Me.txtTempos10
        group116.ChildGroups.Add(group117)
        group116.ChildGroups.Add(group125)
        group116.Name = "group116"
        group116.ReportItem = Me.txtDisc10
        group131.Name = "group131"
        group131.ReportItem = Me.TextBox150
        group136.Name = "group136"
        group136.ReportItem = Me.TextBox154
        group130.ChildGroups.Add(group131)
        group130.ChildGroups.Add(group136)
        group130.Name = "group130"
        group130.ReportItem = Me.txtTituloFI_11
        group129.ChildGroups.Add(group130)
        group129.Name = "group129"
        group129.ReportItem = Me.TextBox88
        group124.ChildGroups.Add(group129)
        group124.Name = "group124"
        group124.ReportItem = Me.TextBox55
        group141.Name = "group141"
        group141.ReportItem = Me.TextBox160
        group140.ChildGroups.Add(group141)
        group140.Name = "group140"
        group140.ReportItem = Me.txtFI11
        group139.ChildGroups.Add(group140)
        group139.Name = "group139"
        group139.ReportItem = Me.txtFIFJ11
        group138.ChildGroups.Add(group139)
        group138.Name = "group138"
        group138.ReportItem = Me.txtTempos11
        group106.ChildGroups.Add(group124)
        group106.ChildGroups.Add(group138)
        group106.Name = "group106"
        group106.ReportItem = Me.txtDisc11
        group144.Name = "group144"
        group144.ReportItem = Me.TextBox164
        group149.Name = "group149"
        group149.ReportItem = Me.TextBox170
        group143.ChildGroups.Add(group144)
        group143.ChildGroups.Add(group149)
        group143.Name = "group143"
        group143.ReportItem = Me.txtTituloFI_12
        group142.ChildGroups.Add(group143)
        group142.Name = "group142"
        group142.ReportItem = Me.TextBox89
        group137.ChildGroups.Add(group142)
        group137.Name = "group137"
        group137.ReportItem = Me.TextBox56
        group154.Name = "group154"
        group154.ReportItem = Me.TextBox176
        group153.ChildGroups.Add(group154)
        group153.Name = "group153"
        group153.ReportItem = Me.txtFI12
        group152.ChildGroups.Add(group153)
        group152.Name = "group152"
        group152.ReportItem = Me.txtFIFJ12
        group151.ChildGroups.Add(group152)
        group151.Name = "group151"
        group151.ReportItem = Me.txtTempos12
        group132.ChildGroups.Add(group137)
        group132.ChildGroups.Add(group151)
        group132.Name = "group132"
        group132.ReportItem = Me.txtDisc12
        group157.Name = "group157"
        group157.ReportItem = Me.TextBox180
        group162.Name = "group162"
        group162.ReportItem = Me.TextBox186
        group156.ChildGroups.Add(group157)
        group156.ChildGroups.Add(group162)
        group156.Name = "group156"
        group156.ReportItem = Me.txtTituloFI_13
        group155.ChildGroups.Add(group156)
        group155.Name = "group155"
        group155.ReportItem = Me.TextBox92
        group150.ChildGroups.Add(group155)
        group150.Name = "group150"
        group150.ReportItem = Me.TextBox57
        group167.Name = "group167"
        group167.ReportItem = Me.TextBox192
        group166.ChildGroups.Add(group167)
        group166.Name = "group166"
        group166.ReportItem = Me.txtFI13
        group165.ChildGroups.Add(group166)
        group165.Name = "group165"
        group165.ReportItem = Me.txtFIFJ13
        group164.ChildGroups.Add(group165)
        group164.Name = "group164"
        group164.ReportItem = Me.txtTempos13
        group145.ChildGroups.Add(group150)
        group145.ChildGroups.Add(group164)
        group145.Name = "group145"
        group145.ReportItem = Me.txtDisc13
        group170.Name = "group170"
        group170.ReportItem = Me.TextBox196
        group175.Name = "group175"
        group175.ReportItem = Me.TextBox202
        group169.ChildGroups.Add(group170)
        group169.ChildGroups.Add(group175)
        group169.Name = "group169"
        group169.ReportItem = Me.txtTituloFI_14
        group168.ChildGroups.Add(group169)
        group168.Name = "group168"
        group168.ReportItem = Me.TextBox98
        group163.ChildGroups.Add(group168)
        group163.Name = "group163"
        group163.ReportItem = Me.TextBox60
        group180.Name = "group180"
        group180.ReportItem = Me.TextBox208
        group179.ChildGroups.Add(group180)
        group179.Name = "group179"
        group179.ReportItem = Me.txtFI14
        group178.ChildGroups.Add(group179)
        group178.Name = "group178"
        group178.ReportItem = Me.txtFIFJ14
        group177.ChildGroups.Add(group178)
        group177.Name = "group177"
        group177.ReportItem = Me.txtTempos14
        group158.ChildGroups.Add(group163)
        group158.ChildGroups.Add(group177)
        group158.Name = "group158"
        group158.ReportItem = Me.txtDisc14
        group183.Name = "group183"
        group183.ReportItem = Me.TextBox212
        group188.Name = "group188"
        group188.ReportItem = Me.TextBox218
        group182.ChildGroups.Add(group183)
        group182.ChildGroups.Add(group188)
        group182.Name = "group182"
        group182.ReportItem = Me.txtTituloFI_15
        group181.ChildGroups.Add(group182)
        group181.Name = "group181"
        group181.ReportItem = Me.TextBox103
        group176.ChildGroups.Add(group181)
        group176.Name = "group176"
        group176.ReportItem = Me.TextBox71
        group193.Name = "group193"
        group193.ReportItem = Me.TextBox224
        group192.ChildGroups.Add(group193)
        group192.Name = "group192"
        group192.ReportItem = Me.txtFI15
        group191.ChildGroups.Add(group192)
        group191.Name = "group191"
        group191.ReportItem = Me.txtFIFJ15
        group190.ChildGroups.Add(group191)
        group190.Name = "group190"
        group190.ReportItem = Me.txtTempos15
        group171.ChildGroups.Add(group176)
        group171.ChildGroups.Add(group190)
        group171.Name = "group171"
        group171.ReportItem = Me.txtDisc15
        group196.Name = "group196"
        group196.ReportItem = Me.TextBox243
        group201.Name = "group201"
        group201.ReportItem = Me.TextBox54
        group206.Name = "group206"
        group206.ReportItem = Me.TextBox146
        group184.ChildGroups.Add(group196)
        group184.ChildGroups.Add(group201)
        group184.ChildGroups.Add(group206)
        group184.Name = "group184"
        group184.ReportItem = Me.TextBox1
        group189.Name = "group189"
        group189.ReportItem = Me.TextBox17
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group15)
        Me.Table1.ColumnGroups.Add(group28)
        Me.Table1.ColumnGroups.Add(group41)
        Me.Table1.ColumnGroups.Add(group54)
        Me.Table1.ColumnGroups.Add(group67)
        Me.Table1.ColumnGroups.Add(group80)
        Me.Table1.ColumnGroups.Add(group93)
        Me.Table1.ColumnGroups.Add(group116)
        Me.Table1.ColumnGroups.Add(group106)
        Me.Table1.ColumnGroups.Add(group132)
        Me.Table1.ColumnGroups.Add(group145)
        Me.Table1.ColumnGroups.Add(group158)
        Me.Table1.ColumnGroups.Add(group171)
        Me.Table1.ColumnGroups.Add(group184)
        Me.Table1.ColumnGroups.Add(group189)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True

    End Sub

    #End Region

End Class
End Namespace
