Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
    Partial Public Class Relatorio_Turmas
        Inherits Telerik.Reporting.Report
        Private Sub InitializeComponentPart3()
            Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim reportItemBaseArray3 As Telerik.Reporting.ReportItemBase() = New Telerik.Reporting.ReportItemBase(93) {}
            Me.Table1.Body.SetCellContent(0, 0, Me.TextBox57)
            Me.Table1.Body.SetCellContent(0, 1, Me.TextBox59)
            Me.Table1.Body.SetCellContent(0, 2, Me.TextBox126)
            Me.Table1.Body.SetCellContent(0, 3, Me.TextBox125)
            Me.Table1.Body.SetCellContent(0, 23, Me.TextBox134)
            Me.Table1.Body.SetCellContent(0, 4, Me.TextBox121)
            Me.Table1.Body.SetCellContent(0, 5, Me.TextBox117)
            Me.Table1.Body.SetCellContent(0, 6, Me.TextBox110)
            Me.Table1.Body.SetCellContent(0, 7, Me.TextBox108)
            Me.Table1.Body.SetCellContent(0, 10, Me.TextBox10)
            Me.Table1.Body.SetCellContent(0, 8, Me.TextBox15)
            Me.Table1.Body.SetCellContent(0, 9, Me.TextBox18)
            Me.Table1.Body.SetCellContent(0, 13, Me.TextBox25)
            Me.Table1.Body.SetCellContent(0, 12, Me.TextBox28)
            Me.Table1.Body.SetCellContent(0, 11, Me.TextBox34)
            Me.Table1.Body.SetCellContent(0, 15, Me.TextBox40)
            Me.Table1.Body.SetCellContent(0, 14, Me.TextBox43)
            Me.Table1.Body.SetCellContent(0, 17, Me.TextBox46)
            Me.Table1.Body.SetCellContent(0, 18, Me.TextBox61)
            Me.Table1.Body.SetCellContent(0, 20, Me.TextBox64)
            Me.Table1.Body.SetCellContent(0, 19, Me.TextBox67)
            Me.Table1.Body.SetCellContent(0, Me.NumeroColunasDisponiveis, Me.TextBox70)
            Me.Table1.Body.SetCellContent(0, 21, Me.TextBox73)
            Me.Table1.Body.SetCellContent(0, 16, Me.TextBox20)
            Me.Table1.Body.SetCellContent(1, 23, Me.TextBox170)
            Me.Table1.Body.SetCellContent(1, 0, Me.TextBox171)
            Me.Table1.Body.SetCellContent(1, 1, Me.TextBox21)
            Me.Table1.Body.SetCellContent(1, 2, Me.TextBox49)
            Me.Table1.Body.SetCellContent(1, 3, Me.TextBox94)
            Me.Table1.Body.SetCellContent(1, 4, Me.TextBox119)
            Me.Table1.Body.SetCellContent(1, 5, Me.TextBox120)
            Me.Table1.Body.SetCellContent(1, 6, Me.TextBox122)
            Me.Table1.Body.SetCellContent(1, 7, Me.TextBox123)
            Me.Table1.Body.SetCellContent(1, 8, Me.TextBox127)
            Me.Table1.Body.SetCellContent(1, 9, Me.TextBox128)
            Me.Table1.Body.SetCellContent(1, 10, Me.TextBox129)
            Me.Table1.Body.SetCellContent(1, 11, Me.TextBox130)
            Me.Table1.Body.SetCellContent(1, 12, Me.TextBox131)
            Me.Table1.Body.SetCellContent(1, 13, Me.TextBox132)
            Me.Table1.Body.SetCellContent(1, 14, Me.TextBox133)
            Me.Table1.Body.SetCellContent(1, 15, Me.TextBox137)
            Me.Table1.Body.SetCellContent(1, 16, Me.TextBox138)
            Me.Table1.Body.SetCellContent(1, 17, Me.TextBox139)
            Me.Table1.Body.SetCellContent(1, 18, Me.TextBox140)
            Me.Table1.Body.SetCellContent(1, 19, Me.TextBox141)
            Me.Table1.Body.SetCellContent(1, 20, Me.TextBox142)
            Me.Table1.Body.SetCellContent(1, 21, Me.TextBox144)
            Me.Table1.Body.SetCellContent(1, Me.NumeroColunasDisponiveis, Me.TextBox145)
            tableGroup15.ReportItem = Me.TextBox135
            tableGroup17.Name = "Group3"
            tableGroup17.ReportItem = Me.txtNumProcesso1
            tableGroup16.ChildGroups.Add(tableGroup17)
            tableGroup16.ReportItem = Me.txtAluno1
            tableGroup19.Name = "Group4"
            tableGroup19.ReportItem = Me.txtNumProcesso2
            tableGroup18.ChildGroups.Add(tableGroup19)
            tableGroup18.Name = "Group1"
            tableGroup18.ReportItem = Me.txtAluno2
            tableGroup21.Name = "Group9"
            tableGroup21.ReportItem = Me.txtNumProcesso3
            tableGroup20.ChildGroups.Add(tableGroup21)
            tableGroup20.Name = "Group6"
            tableGroup20.ReportItem = Me.txtAluno3
            tableGroup23.Name = "Group19"
            tableGroup23.ReportItem = Me.txtNumProcesso4
            tableGroup22.ChildGroups.Add(tableGroup23)
            tableGroup22.Name = "Group18"
            tableGroup22.ReportItem = Me.txtAluno4
            tableGroup25.Name = "Group27"
            tableGroup25.ReportItem = Me.txtNumProcesso5
            tableGroup24.ChildGroups.Add(tableGroup25)
            tableGroup24.Name = "Group26"
            tableGroup24.ReportItem = Me.txtAluno5
            tableGroup27.Name = "Group29"
            tableGroup27.ReportItem = Me.txtNumProcesso6
            tableGroup26.ChildGroups.Add(tableGroup27)
            tableGroup26.Name = "Group28"
            tableGroup26.ReportItem = Me.txtAluno6
            tableGroup29.Name = "Group22"
            tableGroup29.ReportItem = Me.txtNumProcesso7
            tableGroup28.ChildGroups.Add(tableGroup29)
            tableGroup28.Name = "Group11"
            tableGroup28.ReportItem = Me.txtAluno7
            tableGroup31.Name = "group3"
            tableGroup31.ReportItem = Me.txtNumProcesso8
            tableGroup30.ChildGroups.Add(tableGroup31)
            tableGroup30.Name = "group2"
            tableGroup30.ReportItem = Me.txtAluno8
            tableGroup33.Name = "group5"
            tableGroup33.ReportItem = Me.txtNumProcesso9
            tableGroup32.ChildGroups.Add(tableGroup33)
            tableGroup32.Name = "group4"
            tableGroup32.ReportItem = Me.txtAluno9
            tableGroup35.Name = "group1"
            tableGroup35.ReportItem = Me.txtNumProcesso10
            tableGroup34.ChildGroups.Add(tableGroup35)
            tableGroup34.Name = "group"
            tableGroup34.ReportItem = Me.txtAluno10
            tableGroup37.Name = "group11"
            tableGroup37.ReportItem = Me.txtNumProcesso11
            tableGroup36.ChildGroups.Add(tableGroup37)
            tableGroup36.Name = "group10"
            tableGroup36.ReportItem = Me.txtAluno11
            tableGroup39.Name = "group9"
            tableGroup39.ReportItem = Me.txtNumProcesso12
            tableGroup38.ChildGroups.Add(tableGroup39)
            tableGroup38.Name = "group8"
            tableGroup38.ReportItem = Me.txtAluno12
            tableGroup41.Name = "group7"
            tableGroup41.ReportItem = Me.txtNumProcesso13
            tableGroup40.ChildGroups.Add(tableGroup41)
            tableGroup40.Name = "group6"
            tableGroup40.ReportItem = Me.txtAluno13
            tableGroup43.Name = "group17"
            tableGroup43.ReportItem = Me.txtNumProcesso14
            tableGroup42.ChildGroups.Add(tableGroup43)
            tableGroup42.Name = "group16"
            tableGroup42.ReportItem = Me.txtAluno14
            tableGroup45.Name = "group15"
            tableGroup45.ReportItem = Me.txtNumProcesso15
            tableGroup44.ChildGroups.Add(tableGroup45)
            tableGroup44.Name = "group14"
            tableGroup44.ReportItem = Me.txtAluno15
            tableGroup47.Name = "group37"
            tableGroup47.ReportItem = Me.txtNumProcesso16
            tableGroup46.ChildGroups.Add(tableGroup47)
            tableGroup46.Name = "group36"
            tableGroup46.ReportItem = Me.txtAluno16
            tableGroup49.Name = "group19"
            tableGroup49.ReportItem = Me.txtNumProcesso17
            tableGroup48.ChildGroups.Add(tableGroup49)
            tableGroup48.Name = "group18"
            tableGroup48.ReportItem = Me.txtAluno17
            tableGroup51.Name = "group27"
            tableGroup51.ReportItem = Me.txtNumProcesso18
            tableGroup50.ChildGroups.Add(tableGroup51)
            tableGroup50.Name = "group26"
            tableGroup50.ReportItem = Me.txtAluno18
            tableGroup53.Name = "group31"
            tableGroup53.ReportItem = Me.txtNumProcesso19
            tableGroup52.ChildGroups.Add(tableGroup53)
            tableGroup52.Name = "group30"
            tableGroup52.ReportItem = Me.txtAluno19
            tableGroup55.Name = "group29"
            tableGroup55.ReportItem = Me.txtNumProcesso20
            tableGroup54.ChildGroups.Add(tableGroup55)
            tableGroup54.Name = "group28"
            tableGroup54.ReportItem = Me.txtAluno20
            tableGroup57.Name = "group35"
            tableGroup57.ReportItem = Me.txtNumProcesso21
            tableGroup56.ChildGroups.Add(tableGroup57)
            tableGroup56.Name = "group34"
            tableGroup56.ReportItem = Me.txtAluno21
            tableGroup59.Name = "group33"
            tableGroup59.ReportItem = Me.txtNumProcesso22
            tableGroup58.ChildGroups.Add(tableGroup59)
            tableGroup58.Name = "group32"
            tableGroup58.ReportItem = Me.txtAluno22
            tableGroup60.Name = "Group63"
            tableGroup60.ReportItem = Me.TextBox241
            Me.Table1.ColumnGroups.Add(tableGroup15)
            Me.Table1.ColumnGroups.Add(tableGroup16)
            Me.Table1.ColumnGroups.Add(tableGroup18)
            Me.Table1.ColumnGroups.Add(tableGroup20)
            Me.Table1.ColumnGroups.Add(tableGroup22)
            Me.Table1.ColumnGroups.Add(tableGroup24)
            Me.Table1.ColumnGroups.Add(tableGroup26)
            Me.Table1.ColumnGroups.Add(tableGroup28)
            Me.Table1.ColumnGroups.Add(tableGroup30)
            Me.Table1.ColumnGroups.Add(tableGroup32)
            Me.Table1.ColumnGroups.Add(tableGroup34)
            Me.Table1.ColumnGroups.Add(tableGroup36)
            Me.Table1.ColumnGroups.Add(tableGroup38)
            Me.Table1.ColumnGroups.Add(tableGroup40)
            Me.Table1.ColumnGroups.Add(tableGroup42)
            Me.Table1.ColumnGroups.Add(tableGroup44)
            Me.Table1.ColumnGroups.Add(tableGroup46)
            Me.Table1.ColumnGroups.Add(tableGroup48)
            Me.Table1.ColumnGroups.Add(tableGroup50)
            Me.Table1.ColumnGroups.Add(tableGroup52)
            Me.Table1.ColumnGroups.Add(tableGroup54)
            Me.Table1.ColumnGroups.Add(tableGroup56)
            Me.Table1.ColumnGroups.Add(tableGroup58)
            Me.Table1.ColumnGroups.Add(tableGroup60)
            Me.Table1.ColumnHeadersPrintOnEveryPage = True
            reportItemBaseArray3(0) = Me.TextBox57
            reportItemBaseArray3(1) = Me.TextBox59
            reportItemBaseArray3(2) = Me.TextBox126
            reportItemBaseArray3(3) = Me.TextBox125
            reportItemBaseArray3(4) = Me.TextBox134
            reportItemBaseArray3(5) = Me.TextBox121
            reportItemBaseArray3(6) = Me.TextBox117
            reportItemBaseArray3(7) = Me.TextBox110
            reportItemBaseArray3(8) = Me.TextBox108
            reportItemBaseArray3(9) = Me.TextBox10
            reportItemBaseArray3(10) = Me.TextBox15
            reportItemBaseArray3(11) = Me.TextBox18
            reportItemBaseArray3(12) = Me.TextBox25
            reportItemBaseArray3(13) = Me.TextBox28
            reportItemBaseArray3(14) = Me.TextBox34
            reportItemBaseArray3(15) = Me.TextBox40
            reportItemBaseArray3(16) = Me.TextBox43
            reportItemBaseArray3(17) = Me.TextBox46
            reportItemBaseArray3(18) = Me.TextBox61
            reportItemBaseArray3(19) = Me.TextBox64
            reportItemBaseArray3(20) = Me.TextBox67
            reportItemBaseArray3(21) = Me.TextBox70
            reportItemBaseArray3(NumeroColunasDisponiveis) = Me.TextBox73
            reportItemBaseArray3(23) = Me.TextBox20
            reportItemBaseArray3(24) = Me.TextBox170
            reportItemBaseArray3(25) = Me.TextBox171
            reportItemBaseArray3(26) = Me.TextBox21
            reportItemBaseArray3(27) = Me.TextBox49
            reportItemBaseArray3(28) = Me.TextBox94
            reportItemBaseArray3(29) = Me.TextBox119
            reportItemBaseArray3(30) = Me.TextBox120
            reportItemBaseArray3(31) = Me.TextBox122
            reportItemBaseArray3(32) = Me.TextBox123
            reportItemBaseArray3(33) = Me.TextBox127
            reportItemBaseArray3(34) = Me.TextBox128
            reportItemBaseArray3(35) = Me.TextBox129
            reportItemBaseArray3(36) = Me.TextBox130
            reportItemBaseArray3(37) = Me.TextBox131
            reportItemBaseArray3(38) = Me.TextBox132
            reportItemBaseArray3(39) = Me.TextBox133
            reportItemBaseArray3(40) = Me.TextBox137
            reportItemBaseArray3(41) = Me.TextBox138
            reportItemBaseArray3(42) = Me.TextBox139
            reportItemBaseArray3(43) = Me.TextBox140
            reportItemBaseArray3(44) = Me.TextBox141
            reportItemBaseArray3(45) = Me.TextBox142
            reportItemBaseArray3(46) = Me.TextBox144
            reportItemBaseArray3(47) = Me.TextBox145
            reportItemBaseArray3(48) = Me.TextBox135
            reportItemBaseArray3(49) = Me.txtAluno1
            reportItemBaseArray3(50) = Me.txtNumProcesso1
            reportItemBaseArray3(51) = Me.txtAluno2
            reportItemBaseArray3(52) = Me.txtNumProcesso2
            reportItemBaseArray3(53) = Me.txtAluno3
            reportItemBaseArray3(54) = Me.txtNumProcesso3
            reportItemBaseArray3(55) = Me.txtAluno4
            reportItemBaseArray3(56) = Me.txtNumProcesso4
            reportItemBaseArray3(57) = Me.txtAluno5
            reportItemBaseArray3(58) = Me.txtNumProcesso5
            reportItemBaseArray3(59) = Me.txtAluno6
            reportItemBaseArray3(60) = Me.txtNumProcesso6
            reportItemBaseArray3(61) = Me.txtAluno7
            reportItemBaseArray3(62) = Me.txtNumProcesso7
            reportItemBaseArray3(63) = Me.txtAluno8
            reportItemBaseArray3(64) = Me.txtNumProcesso8
            reportItemBaseArray3(65) = Me.txtAluno9
            reportItemBaseArray3(66) = Me.txtNumProcesso9
            reportItemBaseArray3(67) = Me.txtAluno10
            reportItemBaseArray3(68) = Me.txtNumProcesso10
            reportItemBaseArray3(69) = Me.txtAluno11
            reportItemBaseArray3(70) = Me.txtNumProcesso11
            reportItemBaseArray3(71) = Me.txtAluno12
            reportItemBaseArray3(72) = Me.txtNumProcesso12
            reportItemBaseArray3(73) = Me.txtAluno13
            reportItemBaseArray3(74) = Me.txtNumProcesso13
            reportItemBaseArray3(75) = Me.txtAluno14
            reportItemBaseArray3(76) = Me.txtNumProcesso14
            reportItemBaseArray3(77) = Me.txtAluno15
            reportItemBaseArray3(78) = Me.txtNumProcesso15
            reportItemBaseArray3(79) = Me.txtAluno16
            reportItemBaseArray3(80) = Me.txtNumProcesso16
            reportItemBaseArray3(81) = Me.txtAluno17
            reportItemBaseArray3(82) = Me.txtNumProcesso17
            reportItemBaseArray3(83) = Me.txtAluno18
            reportItemBaseArray3(84) = Me.txtNumProcesso18
            reportItemBaseArray3(85) = Me.txtAluno19
            reportItemBaseArray3(86) = Me.txtNumProcesso19
            reportItemBaseArray3(87) = Me.txtAluno20
            reportItemBaseArray3(88) = Me.txtNumProcesso20
            reportItemBaseArray3(89) = Me.txtAluno21
            reportItemBaseArray3(90) = Me.txtNumProcesso21
            reportItemBaseArray3(91) = Me.txtAluno22
            reportItemBaseArray3(92) = Me.txtNumProcesso22
            reportItemBaseArray3(93) = Me.TextBox241
            Me.Table1.Items.AddRange(reportItemBaseArray3)
            Me.Table1.KeepTogether = True
            Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.Table1.Name = "Table1"
            Me.Table1.NoDataStyle.BorderColor.Default = System.Drawing.Color.Silver
            Me.Table1.NoDataStyle.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            tableGroup62.Name = "group38"
            tableGroup61.ChildGroups.Add(tableGroup62)
            Dim grouping1 As Telerik.Reporting.Grouping = New Telerik.Reporting.Grouping(Nothing)
            tableGroup61.Groupings.Add(grouping1)
            tableGroup61.Name = "DetailGroup"
            tableGroup64.Name = "group145"
            tableGroup63.ChildGroups.Add(tableGroup64)
            Dim grouping2 As Telerik.Reporting.Grouping = New Telerik.Reporting.Grouping("""""")
            tableGroup63.Groupings.Add(grouping2)
            tableGroup63.Name = "RowTotal"
            Dim sorting1 As Telerik.Reporting.Sorting = New Telerik.Reporting.Sorting("""""", Telerik.Reporting.SortDirection.Asc)
            tableGroup63.Sortings.Add(sorting1)
            Me.Table1.RowGroups.Add(tableGroup61)
            Me.Table1.RowGroups.Add(tableGroup63)
            Me.Table1.RowHeadersPrintOnEveryPage = False
            Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.672019958496094R), Telerik.Reporting.Drawing.Unit.Cm(7.4500012397766113R))
            Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox57.KeepTogether = False
            Me.TextBox57.Name = "TextBox57"
            Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1300001144409180R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox57.Style.Color = System.Drawing.Color.Black
            Me.TextBox57.Style.Font.Bold = False
            Me.TextBox57.Style.Font.Name = "Arial"
            Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox57.Value = "= Fields.MotivoJustificacaoFalta"
            Me.TextBox59.KeepTogether = False
            Me.TextBox59.Multiline = False
            Me.TextBox59.Name = "TextBox59"
            Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox59.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox59.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox59.Style.Color = System.Drawing.Color.Black
            Me.TextBox59.Style.Font.Bold = False
            Me.TextBox59.Style.Font.Name = "Arial"
            Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox59.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox59.Value = "= IIF(Fields.F1 = 0,""--"",Fields.F1)"
            Me.TextBox126.KeepTogether = False
            Me.TextBox126.Name = "TextBox126"
            Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox126.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox126.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox126.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox126.Style.Color = System.Drawing.Color.Black
            Me.TextBox126.Style.Font.Bold = False
            Me.TextBox126.Style.Font.Name = "Arial"
            Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox126.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox126.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox126.Value = "= IIF(Fields.F2 = 0,""--"",Fields.F2)"
            Me.TextBox125.KeepTogether = False
            Me.TextBox125.Name = "TextBox125"
            Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84500002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox125.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox125.Style.Color = System.Drawing.Color.Black
            Me.TextBox125.Style.Font.Bold = False
            Me.TextBox125.Style.Font.Name = "Arial"
            Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox125.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox125.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox125.Value = "= IIF(Fields.F3 = 0,""--"",Fields.F3)"
            Me.TextBox134.KeepTogether = False
            Me.TextBox134.Multiline = False
            Me.TextBox134.Name = "TextBox134"
            Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.95201271772384644R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox134.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox134.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox134.Style.Color = System.Drawing.Color.Navy
            Me.TextBox134.Style.Font.Bold = False
            Me.TextBox134.Style.Font.Name = "Arial"
            Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox134.Value = "= IIF(Fields.Total = 0,"""",Fields.Total)"
            Me.TextBox121.KeepTogether = False
            Me.TextBox121.Name = "TextBox121"
            Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox121.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox121.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox121.Style.Color = System.Drawing.Color.Black
            Me.TextBox121.Style.Font.Bold = False
            Me.TextBox121.Style.Font.Name = "Arial"
            Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox121.Value = "= IIF(Fields.F4 = 0,""--"",Fields.F4)"
            Me.TextBox117.KeepTogether = False
            Me.TextBox117.Name = "TextBox117"
            Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84500002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox117.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox117.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox117.Style.Color = System.Drawing.Color.Black
            Me.TextBox117.Style.Font.Bold = False
            Me.TextBox117.Style.Font.Name = "Arial"
            Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox117.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox117.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox117.Value = "= IIF(Fields.F5 = 0,""--"",Fields.F5)"
            Me.TextBox110.KeepTogether = False
            Me.TextBox110.Name = "TextBox110"
            Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox110.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox110.Style.Color = System.Drawing.Color.Black
            Me.TextBox110.Style.Font.Bold = False
            Me.TextBox110.Style.Font.Name = "Arial"
            Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox110.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox110.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox110.Value = "= IIF(Fields.F6 = 0,""--"",Fields.F6)"
            Me.TextBox108.KeepTogether = False
            Me.TextBox108.Name = "TextBox108"
            Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox108.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox108.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox108.Style.Color = System.Drawing.Color.Black
            Me.TextBox108.Style.Font.Bold = False
            Me.TextBox108.Style.Font.Name = "Arial"
            Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox108.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox108.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox108.Value = "= IIF(Fields.F7 = 0,""--"",Fields.F7)"
            Me.TextBox10.Name = "TextBox10"
            Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84500002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox10.StyleName = ""
            Me.TextBox10.Value = "= IIF(Fields.F10 = 0,""--"",Fields.F10)"
            Me.TextBox15.Name = "TextBox15"
            Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox15.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox15.StyleName = ""
            Me.TextBox15.Value = "= IIF(Fields.F8 = 0,""--"",Fields.F8)"
            Me.TextBox18.Name = "TextBox18"
            Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499990940093994R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox18.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox18.StyleName = ""
            Me.TextBox18.Value = "= IIF(Fields.F9 = 0,""--"",Fields.F9)"
            Me.TextBox25.Name = "TextBox25"
            Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84500002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox25.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox25.StyleName = ""
            Me.TextBox25.Value = "= IIF(Fields.F13 = 0,""--"",Fields.F13)"
            Me.TextBox28.Name = "TextBox28"
            Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84500002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox28.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox28.StyleName = ""
            Me.TextBox28.Value = "= IIF(Fields.F12 = 0,""--"",Fields.F12)"
            Me.TextBox34.Name = "TextBox34"
            Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84500002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
            Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox34.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox34.StyleName = ""
            Me.TextBox34.Value = "= IIF(Fields.F11 = 0,""--"",Fields.F11)"
            Me.TextBox40.Name = "TextBox40"
            Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.84499990940093994R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        End Sub
    End Class
End Namespace
