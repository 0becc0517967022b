Namespace Relatorios.Alunos
Partial Public Class Subreport_EB203
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart3()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim reportItems As Telerik.Reporting.ReportItemBase()
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9520103931427002R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox134)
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
        Me.Table1.Body.SetCellContent(0, NumeroColunasDisponiveis, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox73)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox20)
        Me.Table1.Body.SetCellContent(1, 32, Me.TextBox170)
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
        Me.Table1.Body.SetCellContent(1, NumeroColunasDisponiveis, Me.TextBox145)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox3)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox7)
        Me.Table1.Body.SetCellContent(1, 24, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox12)
        Me.Table1.Body.SetCellContent(1, 25, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox17)
        Me.Table1.Body.SetCellContent(1, 26, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox24)
        Me.Table1.Body.SetCellContent(1, 27, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox30)
        Me.Table1.Body.SetCellContent(1, 28, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox35)
        Me.Table1.Body.SetCellContent(1, 30, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox39)
        Me.Table1.Body.SetCellContent(1, 29, Me.TextBox41)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox45)
        Me.Table1.Body.SetCellContent(1, 31, Me.TextBox47)
        Me.Table1.Body.SetCellContent(1, 23, Me.TextBox1)
        TableGroup1.ReportItem = Me.TextBox135
        TableGroup3.Name = "Group3"
        TableGroup3.ReportItem = Me.txtNumProcesso1
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ReportItem = Me.txtAluno1
        TableGroup5.Name = "Group4"
        TableGroup5.ReportItem = Me.txtNumProcesso2
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group1"
        TableGroup4.ReportItem = Me.txtAluno2
        TableGroup7.Name = "Group9"
        TableGroup7.ReportItem = Me.txtNumProcesso3
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group6"
        TableGroup6.ReportItem = Me.txtAluno3
        TableGroup9.Name = "Group19"
        TableGroup9.ReportItem = Me.txtNumProcesso4
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group18"
        TableGroup8.ReportItem = Me.txtAluno4
        TableGroup11.Name = "Group27"
        TableGroup11.ReportItem = Me.txtNumProcesso5
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group26"
        TableGroup10.ReportItem = Me.txtAluno5
        TableGroup13.Name = "Group29"
        TableGroup13.ReportItem = Me.txtNumProcesso6
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group28"
        TableGroup12.ReportItem = Me.txtAluno6
        TableGroup15.Name = "Group22"
        TableGroup15.ReportItem = Me.txtNumProcesso7
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group11"
        TableGroup14.ReportItem = Me.txtAluno7
        TableGroup17.Name = "group3"
        TableGroup17.ReportItem = Me.txtNumProcesso8
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.Name = "group2"
        TableGroup16.ReportItem = Me.txtAluno8
        TableGroup19.Name = "group5"
        TableGroup19.ReportItem = Me.txtNumProcesso9
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "group4"
        TableGroup18.ReportItem = Me.txtAluno9
        TableGroup21.Name = "group1"
        TableGroup21.ReportItem = Me.txtNumProcesso10
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "group"
        TableGroup20.ReportItem = Me.txtAluno10
        TableGroup23.Name = "group11"
        TableGroup23.ReportItem = Me.txtNumProcesso11
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "group10"
        TableGroup22.ReportItem = Me.txtAluno11
        TableGroup25.Name = "group9"
        TableGroup25.ReportItem = Me.txtNumProcesso12
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "group8"
        TableGroup24.ReportItem = Me.txtAluno12
        TableGroup27.Name = "group7"
        TableGroup27.ReportItem = Me.txtNumProcesso13
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Name = "group6"
        TableGroup26.ReportItem = Me.txtAluno13
        TableGroup29.Name = "group17"
        TableGroup29.ReportItem = Me.txtNumProcesso14
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.Name = "group16"
        TableGroup28.ReportItem = Me.txtAluno14
        TableGroup31.Name = "group15"
        TableGroup31.ReportItem = Me.txtNumProcesso15
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.Name = "group14"
        TableGroup30.ReportItem = Me.txtAluno15
        TableGroup33.Name = "group37"
        TableGroup33.ReportItem = Me.txtNumProcesso16
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.Name = "group36"
        TableGroup32.ReportItem = Me.txtAluno16
        TableGroup35.Name = "group19"
        TableGroup35.ReportItem = Me.txtNumProcesso17
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.Name = "group18"
        TableGroup34.ReportItem = Me.txtAluno17
        TableGroup37.Name = "group27"
        TableGroup37.ReportItem = Me.txtNumProcesso18
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.Name = "group26"
        TableGroup36.ReportItem = Me.txtAluno18
        TableGroup39.Name = "group31"
        TableGroup39.ReportItem = Me.txtNumProcesso19
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.Name = "group30"
        TableGroup38.ReportItem = Me.txtAluno19
        TableGroup41.Name = "group29"
        TableGroup41.ReportItem = Me.txtNumProcesso20
        TableGroup40.ChildGroups.Add(TableGroup41)
        TableGroup40.Name = "group28"
        TableGroup40.ReportItem = Me.txtAluno20
        TableGroup43.Name = "group35"
        TableGroup43.ReportItem = Me.txtNumProcesso21
        TableGroup42.ChildGroups.Add(TableGroup43)
        TableGroup42.Name = "group34"
        TableGroup42.ReportItem = Me.txtAluno21
        TableGroup45.Name = "group33"
        TableGroup45.ReportItem = Me.txtNumProcesso22
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup44.Name = "group32"
        TableGroup44.ReportItem = Me.txtAluno22
        TableGroup47.Name = "group13"
        TableGroup47.ReportItem = Me.txtNumProcesso23
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup46.Name = "group12"
        TableGroup46.ReportItem = Me.txtAluno23
        TableGroup49.Name = "group21"
        TableGroup49.ReportItem = Me.txtNumProcesso24
        TableGroup48.ChildGroups.Add(TableGroup49)
        TableGroup48.Name = "group20"
        TableGroup48.ReportItem = Me.txtAluno24
        TableGroup51.Name = "group23"
        TableGroup51.ReportItem = Me.txtNumProcesso25
        TableGroup50.ChildGroups.Add(TableGroup51)
        TableGroup50.Name = "group22"
        TableGroup50.ReportItem = Me.txtAluno25
        TableGroup53.Name = "group25"
        TableGroup53.ReportItem = Me.txtNumProcesso26
        TableGroup52.ChildGroups.Add(TableGroup53)
        TableGroup52.Name = "group24"
        TableGroup52.ReportItem = Me.txtAluno26
        TableGroup55.Name = "group40"
        TableGroup55.ReportItem = Me.txtNumProcesso27
        TableGroup54.ChildGroups.Add(TableGroup55)
        TableGroup54.Name = "group39"
        TableGroup54.ReportItem = Me.txtAluno27
        TableGroup57.Name = "group42"
        TableGroup57.ReportItem = Me.txtNumProcesso28
        TableGroup56.ChildGroups.Add(TableGroup57)
        TableGroup56.Name = "group41"
        TableGroup56.ReportItem = Me.txtAluno28
        TableGroup59.Name = "group46"
        TableGroup59.ReportItem = Me.txtNumProcesso29
        TableGroup58.ChildGroups.Add(TableGroup59)
        TableGroup58.Name = "group45"
        TableGroup58.ReportItem = Me.txtAluno29
        TableGroup61.Name = "group44"
        TableGroup61.ReportItem = Me.txtNumProcesso30
        TableGroup60.ChildGroups.Add(TableGroup61)
        TableGroup60.Name = "group43"
        TableGroup60.ReportItem = Me.txtAluno30
        TableGroup63.Name = "group48"
        TableGroup63.ReportItem = Me.txtNumProcesso31
        TableGroup62.ChildGroups.Add(TableGroup63)
        TableGroup62.Name = "group47"
        TableGroup62.ReportItem = Me.txtAluno31
        TableGroup64.Name = "Group63"
        TableGroup64.ReportItem = Me.TextBox241
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup12)
        Me.Table1.ColumnGroups.Add(TableGroup14)
        Me.Table1.ColumnGroups.Add(TableGroup16)
        Me.Table1.ColumnGroups.Add(TableGroup18)
        Me.Table1.ColumnGroups.Add(TableGroup20)
        Me.Table1.ColumnGroups.Add(TableGroup22)
        Me.Table1.ColumnGroups.Add(TableGroup24)
        Me.Table1.ColumnGroups.Add(TableGroup26)
        Me.Table1.ColumnGroups.Add(TableGroup28)
        Me.Table1.ColumnGroups.Add(TableGroup30)
        Me.Table1.ColumnGroups.Add(TableGroup32)
        Me.Table1.ColumnGroups.Add(TableGroup34)
        Me.Table1.ColumnGroups.Add(TableGroup36)
        Me.Table1.ColumnGroups.Add(TableGroup38)
        Me.Table1.ColumnGroups.Add(TableGroup40)
        Me.Table1.ColumnGroups.Add(TableGroup42)
        Me.Table1.ColumnGroups.Add(TableGroup44)
        Me.Table1.ColumnGroups.Add(TableGroup46)
        Me.Table1.ColumnGroups.Add(TableGroup48)
        Me.Table1.ColumnGroups.Add(TableGroup50)
        Me.Table1.ColumnGroups.Add(TableGroup52)
        Me.Table1.ColumnGroups.Add(TableGroup54)
        Me.Table1.ColumnGroups.Add(TableGroup56)
        Me.Table1.ColumnGroups.Add(TableGroup58)
        Me.Table1.ColumnGroups.Add(TableGroup60)
        Me.Table1.ColumnGroups.Add(TableGroup62)
        Me.Table1.ColumnGroups.Add(TableGroup64)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        reportItems = New Telerik.Reporting.ReportItemBase(129) {}
        reportItems(0) = Me.TextBox57
        reportItems(1) = Me.TextBox59
        reportItems(2) = Me.TextBox126
        reportItems(3) = Me.TextBox125
        reportItems(4) = Me.TextBox134
        reportItems(5) = Me.TextBox121
        reportItems(6) = Me.TextBox117
        reportItems(7) = Me.TextBox110
        reportItems(8) = Me.TextBox108
        reportItems(9) = Me.TextBox10
        reportItems(10) = Me.TextBox15
        reportItems(11) = Me.TextBox18
        reportItems(12) = Me.TextBox25
        reportItems(13) = Me.TextBox28
        reportItems(14) = Me.TextBox34
        reportItems(15) = Me.TextBox40
        reportItems(16) = Me.TextBox43
        reportItems(17) = Me.TextBox46
        reportItems(18) = Me.TextBox61
        reportItems(19) = Me.TextBox64
        reportItems(20) = Me.TextBox67
        reportItems(21) = Me.TextBox70
        reportItems(NumeroColunasDisponiveis) = Me.TextBox73
        reportItems(23) = Me.TextBox20
        reportItems(24) = Me.TextBox170
        reportItems(25) = Me.TextBox171
        reportItems(26) = Me.TextBox21
        reportItems(27) = Me.TextBox49
        reportItems(28) = Me.TextBox94
        reportItems(29) = Me.TextBox119
        reportItems(30) = Me.TextBox120
        reportItems(31) = Me.TextBox122
        reportItems(32) = Me.TextBox123
        reportItems(33) = Me.TextBox127
        reportItems(34) = Me.TextBox128
        reportItems(35) = Me.TextBox129
        reportItems(36) = Me.TextBox130
        reportItems(37) = Me.TextBox131
        reportItems(38) = Me.TextBox132
        reportItems(39) = Me.TextBox133
        reportItems(40) = Me.TextBox137
        reportItems(41) = Me.TextBox138
        reportItems(42) = Me.TextBox139
        reportItems(43) = Me.TextBox140
        reportItems(44) = Me.TextBox141
        reportItems(45) = Me.TextBox142
        reportItems(46) = Me.TextBox144
        reportItems(47) = Me.TextBox145
        reportItems(48) = Me.TextBox135
        reportItems(49) = Me.txtAluno1
        reportItems(50) = Me.txtNumProcesso1
        reportItems(51) = Me.txtAluno2
        reportItems(52) = Me.txtNumProcesso2
        reportItems(53) = Me.txtAluno3
        reportItems(54) = Me.txtNumProcesso3
        reportItems(55) = Me.txtAluno4
        reportItems(56) = Me.txtNumProcesso4
        reportItems(57) = Me.txtAluno5
        reportItems(58) = Me.txtNumProcesso5
        reportItems(59) = Me.txtAluno6
        reportItems(60) = Me.txtNumProcesso6
        reportItems(61) = Me.txtAluno7
        reportItems(62) = Me.txtNumProcesso7
        reportItems(63) = Me.txtAluno8
        reportItems(64) = Me.txtNumProcesso8
        reportItems(65) = Me.txtAluno9
        reportItems(66) = Me.txtNumProcesso9
        reportItems(67) = Me.txtAluno10
        reportItems(68) = Me.txtNumProcesso10
        reportItems(69) = Me.txtAluno11
        reportItems(70) = Me.txtNumProcesso11
        reportItems(71) = Me.txtAluno12
        reportItems(72) = Me.txtNumProcesso12
        reportItems(73) = Me.txtAluno13
        reportItems(74) = Me.txtNumProcesso13
        reportItems(75) = Me.txtAluno14
        reportItems(76) = Me.txtNumProcesso14
        reportItems(77) = Me.txtAluno15
        reportItems(78) = Me.txtNumProcesso15
        reportItems(79) = Me.txtAluno16
        reportItems(80) = Me.txtNumProcesso16
        reportItems(81) = Me.txtAluno17
        reportItems(82) = Me.txtNumProcesso17
        reportItems(83) = Me.txtAluno18
        reportItems(84) = Me.txtNumProcesso18
        reportItems(85) = Me.txtAluno19
        reportItems(86) = Me.txtNumProcesso19
        reportItems(87) = Me.txtAluno20
        reportItems(88) = Me.txtNumProcesso20
        reportItems(89) = Me.txtAluno21
        reportItems(90) = Me.txtNumProcesso21
        reportItems(91) = Me.txtAluno22
        reportItems(92) = Me.txtNumProcesso22
        reportItems(93) = Me.TextBox241
        reportItems(94) = Me.txtAluno23
        reportItems(95) = Me.txtNumProcesso23
        reportItems(96) = Me.TextBox3
        reportItems(97) = Me.txtAluno24
        reportItems(98) = Me.txtNumProcesso24
        reportItems(99) = Me.TextBox7
        reportItems(100) = Me.TextBox8
        reportItems(101) = Me.txtAluno25
        reportItems(102) = Me.txtNumProcesso25
        reportItems(103) = Me.TextBox12
        reportItems(104) = Me.TextBox13
        reportItems(105) = Me.txtAluno26
        reportItems(106) = Me.txtNumProcesso26
        reportItems(107) = Me.TextBox17
        reportItems(108) = Me.TextBox19
        reportItems(109) = Me.txtAluno27
        reportItems(110) = Me.txtNumProcesso27
        reportItems(111) = Me.TextBox24
        reportItems(112) = Me.TextBox26
        reportItems(113) = Me.txtAluno28
        reportItems(114) = Me.txtNumProcesso28
        reportItems(115) = Me.TextBox30
        reportItems(116) = Me.TextBox31
        reportItems(117) = Me.txtAluno30
        reportItems(118) = Me.txtNumProcesso30
        reportItems(119) = Me.TextBox35
        reportItems(120) = Me.TextBox36
        reportItems(121) = Me.txtAluno29
        reportItems(122) = Me.txtNumProcesso29
        reportItems(123) = Me.TextBox39
        reportItems(124) = Me.TextBox41
        reportItems(125) = Me.txtAluno31
        reportItems(126) = Me.txtNumProcesso31
        reportItems(127) = Me.TextBox45
        reportItems(128) = Me.TextBox47
        reportItems(129) = Me.TextBox1
        Me.Table1.Items.AddRange(reportItems)
        Me.Table1.KeepTogether = True
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        Me.Table1.NoDataStyle.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.NoDataStyle.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        TableGroup66.Name = "group38"
        TableGroup65.ChildGroups.Add(TableGroup66)
        TableGroup65.Groupings.Add(New Telerik.Reporting.Grouping(CType(Nothing, String)))
        TableGroup65.Name = "DetailGroup"
        TableGroup68.Name = "group145"
        TableGroup67.ChildGroups.Add(TableGroup68)
        TableGroup67.Groupings.Add(New Telerik.Reporting.Grouping(""""""))
        TableGroup67.Name = "RowTotal"
        TableGroup67.Sortings.Add(New Telerik.Reporting.Sorting("""""", Telerik.Reporting.SortDirection.Asc))
        Me.Table1.RowGroups.Add(TableGroup65)
        Me.Table1.RowGroups.Add(TableGroup67)
        Me.Table1.RowHeadersPrintOnEveryPage = False
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68202781677246R), Telerik.Reporting.Drawing.Unit.Cm(7.450001239776611R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox57
        '
        Me.TextBox57.KeepTogether = False
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Name = "Arial"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= Fields.MotivoJustificacaoFalta"
        '
        'TextBox59
        '
        Me.TextBox59.KeepTogether = False
        Me.TextBox59.Multiline = False
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        '
        'TextBox126
        '
        Me.TextBox126.KeepTogether = False
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox126.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        '
        'TextBox125
        '
        Me.TextBox125.KeepTogether = False
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        '
        'TextBox134
        '
        Me.TextBox134.KeepTogether = False
        Me.TextBox134.Multiline = False
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9520127177238464R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox134.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox134.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.Color = System.Drawing.Color.Black
        Me.TextBox134.Style.Font.Bold = False
        Me.TextBox134.Style.Font.Name = "Arial"
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "= IIF(Fields.Total = 0,"""",Fields.Total)"
        '
        'TextBox121
        '
        Me.TextBox121.KeepTogether = False
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox121.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        '
        'TextBox117
        '
        Me.TextBox117.KeepTogether = False
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox117.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        '
        'TextBox110
        '
        Me.TextBox110.KeepTogether = False
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        '
        'TextBox108
        '
        Me.TextBox108.KeepTogether = False
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox108.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
    End Sub


End Class
End Namespace
