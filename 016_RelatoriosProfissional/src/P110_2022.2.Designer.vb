Partial Class P110_2022
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support
    '''- do not modify
    '''(the contents of this method with the
    '''code editor).
    '''</summary>
    Private Sub InitializeComponentPart3()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule59 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule60 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule61 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule62 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule63 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule64 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'Table2
        '
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500001192092896R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500001192092896R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500001192092896R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500001192092896R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999997615814209R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.238125801086426R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox6)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox9)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox10)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox11)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox12)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox13)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox14)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox15)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox16)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox17)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox18)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox20)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox21)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox24)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox25)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox26)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox27)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox28)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox29)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox30)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox31)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox44)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox147)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox133)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox78)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox130)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox134)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox141)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox136)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox140)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox32)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox22)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox34)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox62)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox59)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox63)
        tableGroup1.Name = "tableGroup3"
        tableGroup1.ReportItem = Me.TextBox229
        tableGroup23.Name = "tableGroup4"
        tableGroup23.ReportItem = Me.TextBox235
        tableGroup67.Name = "group50"
        tableGroup56.ChildGroups.Add(tableGroup67)
        tableGroup56.Name = "group45"
        tableGroup56.ReportItem = Me.TextBox221
        tableGroup89.Name = "group3"
        tableGroup78.ChildGroups.Add(tableGroup89)
        tableGroup78.Name = "group1"
        tableGroup78.ReportItem = Me.TextBox77
        tableGroup2.Name = "group51"
        tableGroup100.ChildGroups.Add(tableGroup2)
        tableGroup100.Name = "group87"
        tableGroup100.ReportItem = Me.TextBox232
        tableGroup45.ChildGroups.Add(tableGroup56)
        tableGroup45.ChildGroups.Add(tableGroup78)
        tableGroup45.ChildGroups.Add(tableGroup100)
        tableGroup45.Name = "group74"
        tableGroup45.ReportItem = Me.TextBox273
        tableGroup16.Name = "group53"
        tableGroup15.ChildGroups.Add(tableGroup16)
        tableGroup15.Name = "group56"
        tableGroup15.ReportItem = Me.TextBox234
        tableGroup18.Name = "group5"
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.Name = "group4"
        tableGroup17.ReportItem = Me.TextBox7
        tableGroup20.Name = "group59"
        tableGroup19.ChildGroups.Add(tableGroup20)
        tableGroup19.Name = "group88"
        tableGroup19.ReportItem = Me.TextBox236
        tableGroup13.ChildGroups.Add(tableGroup15)
        tableGroup13.ChildGroups.Add(tableGroup17)
        tableGroup13.ChildGroups.Add(tableGroup19)
        tableGroup13.Name = "group76"
        tableGroup13.ReportItem = Me.TextBox240
        tableGroup24.Name = "group57"
        tableGroup22.ChildGroups.Add(tableGroup24)
        tableGroup22.Name = "group61"
        tableGroup22.ReportItem = Me.TextBox238
        tableGroup26.Name = "group7"
        tableGroup25.ChildGroups.Add(tableGroup26)
        tableGroup25.Name = "group6"
        tableGroup25.ReportItem = Me.TextBox33
        tableGroup28.Name = "group63"
        tableGroup27.ChildGroups.Add(tableGroup28)
        tableGroup27.Name = "group89"
        tableGroup27.ReportItem = Me.TextBox241
        tableGroup21.ChildGroups.Add(tableGroup22)
        tableGroup21.ChildGroups.Add(tableGroup25)
        tableGroup21.ChildGroups.Add(tableGroup27)
        tableGroup21.Name = "group78"
        tableGroup21.ReportItem = Me.TextBox243
        tableGroup31.Name = "group60"
        tableGroup30.ChildGroups.Add(tableGroup31)
        tableGroup30.Name = "group65"
        tableGroup30.ReportItem = Me.TextBox247
        tableGroup33.Name = "group9"
        tableGroup32.ChildGroups.Add(tableGroup33)
        tableGroup32.Name = "group8"
        tableGroup32.ReportItem = Me.TextBox35
        tableGroup36.Name = "group67"
        tableGroup35.ChildGroups.Add(tableGroup36)
        tableGroup35.Name = "group90"
        tableGroup35.ReportItem = Me.TextBox253
        tableGroup29.ChildGroups.Add(tableGroup30)
        tableGroup29.ChildGroups.Add(tableGroup32)
        tableGroup29.ChildGroups.Add(tableGroup35)
        tableGroup29.Name = "group80"
        tableGroup29.ReportItem = Me.TextBox244
        tableGroup39.Name = "group62"
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.Name = "group69"
        tableGroup38.ReportItem = Me.TextBox255
        tableGroup41.Name = "group11"
        tableGroup40.ChildGroups.Add(tableGroup41)
        tableGroup40.Name = "group10"
        tableGroup40.ReportItem = Me.TextBox37
        tableGroup43.Name = "group71"
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.Name = "group91"
        tableGroup42.ReportItem = Me.TextBox256
        tableGroup37.ChildGroups.Add(tableGroup38)
        tableGroup37.ChildGroups.Add(tableGroup40)
        tableGroup37.ChildGroups.Add(tableGroup42)
        tableGroup37.Name = "group82"
        tableGroup37.ReportItem = Me.TextBox246
        tableGroup47.Name = "group64"
        tableGroup46.ChildGroups.Add(tableGroup47)
        tableGroup46.Name = "group73"
        tableGroup46.ReportItem = Me.TextBox258
        tableGroup49.Name = "group13"
        tableGroup48.ChildGroups.Add(tableGroup49)
        tableGroup48.Name = "group12"
        tableGroup48.ReportItem = Me.TextBox42
        tableGroup51.Name = "group75"
        tableGroup50.ChildGroups.Add(tableGroup51)
        tableGroup50.Name = "group92"
        tableGroup50.ReportItem = Me.TextBox259
        tableGroup44.ChildGroups.Add(tableGroup46)
        tableGroup44.ChildGroups.Add(tableGroup48)
        tableGroup44.ChildGroups.Add(tableGroup50)
        tableGroup44.Name = "group84"
        tableGroup44.ReportItem = Me.TextBox249
        tableGroup54.Name = "group66"
        tableGroup53.ChildGroups.Add(tableGroup54)
        tableGroup53.Name = "group77"
        tableGroup53.ReportItem = Me.TextBox261
        tableGroup57.Name = "group15"
        tableGroup55.ChildGroups.Add(tableGroup57)
        tableGroup55.Name = "group14"
        tableGroup55.ReportItem = Me.TextBox50
        tableGroup59.Name = "group79"
        tableGroup58.ChildGroups.Add(tableGroup59)
        tableGroup58.Name = "group93"
        tableGroup58.ReportItem = Me.TextBox264
        tableGroup52.ChildGroups.Add(tableGroup53)
        tableGroup52.ChildGroups.Add(tableGroup55)
        tableGroup52.ChildGroups.Add(tableGroup58)
        tableGroup52.Name = "group85"
        tableGroup52.ReportItem = Me.TextBox250
        tableGroup62.Name = "group27"
        tableGroup61.ChildGroups.Add(tableGroup62)
        tableGroup61.Name = "group26"
        tableGroup61.ReportItem = Me.TextBox5
        tableGroup64.Name = "group31"
        tableGroup63.ChildGroups.Add(tableGroup64)
        tableGroup63.Name = "group30"
        tableGroup63.ReportItem = Me.TextBox23
        tableGroup66.Name = "group36"
        tableGroup65.ChildGroups.Add(tableGroup66)
        tableGroup65.Name = "group35"
        tableGroup65.ReportItem = Me.TextBox36
        tableGroup60.ChildGroups.Add(tableGroup61)
        tableGroup60.ChildGroups.Add(tableGroup63)
        tableGroup60.ChildGroups.Add(tableGroup65)
        tableGroup60.Name = "group17"
        tableGroup60.ReportItem = Me.TextBox41
        tableGroup34.ChildGroups.Add(tableGroup45)
        tableGroup34.ChildGroups.Add(tableGroup13)
        tableGroup34.ChildGroups.Add(tableGroup21)
        tableGroup34.ChildGroups.Add(tableGroup29)
        tableGroup34.ChildGroups.Add(tableGroup37)
        tableGroup34.ChildGroups.Add(tableGroup44)
        tableGroup34.ChildGroups.Add(tableGroup52)
        tableGroup34.ChildGroups.Add(tableGroup60)
        tableGroup34.Name = "tableGroup5"
        tableGroup34.ReportItem = Me.TextBox237
        tableGroup71.Name = "group72"
        tableGroup70.ChildGroups.Add(tableGroup71)
        tableGroup70.Name = "group70"
        tableGroup70.ReportItem = Me.TextBox280
        tableGroup73.Name = "group19"
        tableGroup72.ChildGroups.Add(tableGroup73)
        tableGroup72.Name = "group18"
        tableGroup72.ReportItem = Me.TextBox54
        tableGroup75.Name = "group98"
        tableGroup74.ChildGroups.Add(tableGroup75)
        tableGroup74.Name = "group97"
        tableGroup74.ReportItem = Me.TextBox283
        tableGroup69.ChildGroups.Add(tableGroup70)
        tableGroup69.ChildGroups.Add(tableGroup72)
        tableGroup69.ChildGroups.Add(tableGroup74)
        tableGroup69.Name = "group44"
        tableGroup69.ReportItem = Me.TextBox267
        tableGroup79.Name = "group102"
        tableGroup77.ChildGroups.Add(tableGroup79)
        tableGroup77.Name = "group101"
        tableGroup77.ReportItem = Me.TextBox270
        tableGroup81.Name = "group21"
        tableGroup80.ChildGroups.Add(tableGroup81)
        tableGroup80.Name = "group20"
        tableGroup80.ReportItem = Me.TextBox56
        tableGroup83.Name = "group106"
        tableGroup82.ChildGroups.Add(tableGroup83)
        tableGroup82.Name = "group105"
        tableGroup82.ReportItem = Me.TextBox277
        tableGroup76.ChildGroups.Add(tableGroup77)
        tableGroup76.ChildGroups.Add(tableGroup80)
        tableGroup76.ChildGroups.Add(tableGroup82)
        tableGroup76.Name = "group100"
        tableGroup76.ReportItem = Me.TextBox268
        tableGroup86.Name = "group110"
        tableGroup85.ChildGroups.Add(tableGroup86)
        tableGroup85.Name = "group109"
        tableGroup85.ReportItem = Me.TextBox282
        tableGroup88.Name = "group23"
        tableGroup87.ChildGroups.Add(tableGroup88)
        tableGroup87.Name = "group22"
        tableGroup87.ReportItem = Me.TextBox58
        tableGroup91.Name = "group114"
        tableGroup90.ChildGroups.Add(tableGroup91)
        tableGroup90.Name = "group113"
        tableGroup90.ReportItem = Me.TextBox285
        tableGroup84.ChildGroups.Add(tableGroup85)
        tableGroup84.ChildGroups.Add(tableGroup87)
        tableGroup84.ChildGroups.Add(tableGroup90)
        tableGroup84.Name = "group108"
        tableGroup84.ReportItem = Me.TextBox276
        tableGroup94.Name = "group32"
        tableGroup93.ChildGroups.Add(tableGroup94)
        tableGroup93.Name = "group29"
        tableGroup93.ReportItem = Me.TextBox52
        tableGroup96.Name = "group39"
        tableGroup95.ChildGroups.Add(tableGroup96)
        tableGroup95.Name = "group38"
        tableGroup95.ReportItem = Me.TextBox55
        tableGroup98.Name = "group43"
        tableGroup97.ChildGroups.Add(tableGroup98)
        tableGroup97.Name = "group42"
        tableGroup97.ReportItem = Me.TextBox61
        tableGroup92.ChildGroups.Add(tableGroup93)
        tableGroup92.ChildGroups.Add(tableGroup95)
        tableGroup92.ChildGroups.Add(tableGroup97)
        tableGroup92.Name = "group28"
        tableGroup92.ReportItem = Me.TextBox51
        tableGroup68.ChildGroups.Add(tableGroup69)
        tableGroup68.ChildGroups.Add(tableGroup76)
        tableGroup68.ChildGroups.Add(tableGroup84)
        tableGroup68.ChildGroups.Add(tableGroup92)
        tableGroup68.Name = "group33"
        tableGroup68.ReportItem = Me.TextBox274
        tableGroup102.Name = "group103"
        tableGroup101.ChildGroups.Add(tableGroup102)
        tableGroup101.Name = "group99"
        tableGroup101.ReportItem = Me.TextBox298
        tableGroup104.Name = "group25"
        tableGroup103.ChildGroups.Add(tableGroup104)
        tableGroup103.Name = "group24"
        tableGroup103.ReportItem = Me.TextBox60
        tableGroup106.Name = "group146"
        tableGroup105.ChildGroups.Add(tableGroup106)
        tableGroup105.Name = "group145"
        tableGroup105.ReportItem = Me.TextBox299
        tableGroup99.ChildGroups.Add(tableGroup101)
        tableGroup99.ChildGroups.Add(tableGroup103)
        tableGroup99.ChildGroups.Add(tableGroup105)
        tableGroup99.Name = "group95"
        tableGroup99.ReportItem = Me.TextBox291
        tableGroup109.Name = "group118"
        tableGroup108.ChildGroups.Add(tableGroup109)
        tableGroup108.Name = "group117"
        tableGroup108.ReportItem = Me.TextBox306
        tableGroup3.Name = "group122"
        tableGroup110.ChildGroups.Add(tableGroup3)
        tableGroup110.Name = "group121"
        tableGroup110.ReportItem = Me.TextBox294
        tableGroup107.ChildGroups.Add(tableGroup108)
        tableGroup107.ChildGroups.Add(tableGroup110)
        tableGroup107.Name = "group2"
        tableGroup107.ReportItem = Me.TextBox301
        tableGroup6.Name = "group119"
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.Name = "group115"
        tableGroup5.ReportItem = Me.TextBox303
        tableGroup8.Name = "group123"
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.Name = "group120"
        tableGroup7.ReportItem = Me.TextBox313
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.ChildGroups.Add(tableGroup7)
        tableGroup4.Name = "group104"
        tableGroup4.ReportItem = Me.TextBox311
        tableGroup10.Name = "group128"
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup9.Name = "group107"
        tableGroup9.ReportItem = Me.TextBox318
        tableGroup12.Name = "group131"
        tableGroup11.ChildGroups.Add(tableGroup12)
        tableGroup11.Name = "group127"
        tableGroup11.ReportItem = Me.TextBox322
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(tableGroup23)
        Me.Table2.ColumnGroups.Add(tableGroup34)
        Me.Table2.ColumnGroups.Add(tableGroup68)
        Me.Table2.ColumnGroups.Add(tableGroup99)
        Me.Table2.ColumnGroups.Add(tableGroup107)
        Me.Table2.ColumnGroups.Add(tableGroup4)
        Me.Table2.ColumnGroups.Add(tableGroup9)
        Me.Table2.ColumnGroups.Add(tableGroup11)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox6, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox147, Me.TextBox133, Me.TextBox78, Me.TextBox130, Me.TextBox134, Me.TextBox141, Me.TextBox136, Me.TextBox140, Me.TextBox32, Me.TextBox53, Me.TextBox57, Me.TextBox229, Me.TextBox235, Me.TextBox237, Me.TextBox273, Me.TextBox221, Me.TextBox77, Me.TextBox232, Me.TextBox240, Me.TextBox234, Me.TextBox7, Me.TextBox236, Me.TextBox243, Me.TextBox238, Me.TextBox33, Me.TextBox241, Me.TextBox244, Me.TextBox247, Me.TextBox35, Me.TextBox253, Me.TextBox246, Me.TextBox255, Me.TextBox37, Me.TextBox256, Me.TextBox249, Me.TextBox258, Me.TextBox42, Me.TextBox259, Me.TextBox250, Me.TextBox261, Me.TextBox50, Me.TextBox264, Me.TextBox274, Me.TextBox267, Me.TextBox280, Me.TextBox54, Me.TextBox283, Me.TextBox268, Me.TextBox270, Me.TextBox56, Me.TextBox277, Me.TextBox276, Me.TextBox282, Me.TextBox58, Me.TextBox285, Me.TextBox291, Me.TextBox298, Me.TextBox60, Me.TextBox299, Me.TextBox301, Me.TextBox306, Me.TextBox294, Me.TextBox311, Me.TextBox303, Me.TextBox313, Me.TextBox318, Me.TextBox322, Me.TextBox5, Me.TextBox23, Me.TextBox36, Me.TextBox41, Me.TextBox22, Me.TextBox34, Me.TextBox43, Me.TextBox51, Me.TextBox52, Me.TextBox55, Me.TextBox61, Me.TextBox62, Me.TextBox59, Me.TextBox63})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        tableGroup14.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup14.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(tableGroup14)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.988128662109375R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        formattingRule49.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule49.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule49})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000004053115845R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.Numero"
        formattingRule50.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule50.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule50})
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.Nome"
        formattingRule57.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule57.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule57})
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "=Fields.CF1"
        formattingRule58.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule58.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule58})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=Fields.Obs1"
        formattingRule59.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule59.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule59})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "=Fields.CF2"
        formattingRule60.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule60.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule60})
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=Fields.Obs2"
        formattingRule61.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule61.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule61})
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "=Fields.CF3"
        formattingRule62.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule62.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule62})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "=Fields.Obs3"
        formattingRule63.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule63.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule63})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "=Fields.Obs4"
        formattingRule64.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule64.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule64})
        Me.TextBox15.Name = "TextBox15"
    End Sub
End Class
