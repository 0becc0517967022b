Partial Class P71b
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

    Private Sub InitializeComponentPart9()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup146 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup147 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup148 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup157 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup158 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup159 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup170 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup173 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox233
        TableGroup25.Name = "group2"
        TableGroup25.ReportItem = Me.TextBox235
        TableGroup26.Name = "group3"
        TableGroup26.ReportItem = Me.TextBox238
        TableGroup27.Name = "group29"
        TableGroup27.ReportItem = Me.TextBox239
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.ChildGroups.Add(TableGroup26)
        TableGroup24.ChildGroups.Add(TableGroup27)
        TableGroup24.Name = "group5"
        TableGroup24.ReportItem = Me.txtTituloFI_13
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.Name = "group8"
        TableGroup23.ReportItem = Me.TextBox257
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "group11"
        TableGroup22.ReportItem = Me.TextBox261
        TableGroup32.Name = "group13"
        TableGroup32.ReportItem = Me.TextBox268
        TableGroup33.Name = "group31"
        TableGroup33.ReportItem = Me.TextBox284
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.ChildGroups.Add(TableGroup33)
        TableGroup31.Name = "group10"
        TableGroup31.ReportItem = Me.txtFI13
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.Name = "group7"
        TableGroup30.ReportItem = Me.txtFIFJ13
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.Name = "group4"
        TableGroup29.ReportItem = Me.txtTempos13
        TableGroup28.ChildGroups.Add(TableGroup22)
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.Name = "tableGroup1"
        TableGroup28.ReportItem = Me.txtDisc13
        TableGroup36.Name = "group14"
        TableGroup36.ReportItem = Me.TextBox292
        TableGroup37.Name = "group19"
        TableGroup37.ReportItem = Me.TextBox293
        TableGroup38.Name = "group111"
        TableGroup38.ReportItem = Me.TextBox294
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup35.ChildGroups.Add(TableGroup37)
        TableGroup35.ChildGroups.Add(TableGroup38)
        TableGroup35.Name = "group12"
        TableGroup35.ReportItem = Me.txtTituloFI_14
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.Name = "group9"
        TableGroup34.ReportItem = Me.TextBox296
        TableGroup21.ChildGroups.Add(TableGroup34)
        TableGroup21.Name = "group6"
        TableGroup21.ReportItem = Me.TextBox297
        TableGroup47.Name = "group24"
        TableGroup47.ReportItem = Me.TextBox298
        TableGroup48.Name = "group55"
        TableGroup48.ReportItem = Me.TextBox302
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup46.ChildGroups.Add(TableGroup48)
        TableGroup46.Name = "group23"
        TableGroup46.ReportItem = Me.txtFI14
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup45.Name = "group22"
        TableGroup45.ReportItem = Me.txtFIFJ14
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup44.Name = "group21"
        TableGroup44.ReportItem = Me.txtTempos14
        TableGroup43.ChildGroups.Add(TableGroup21)
        TableGroup43.ChildGroups.Add(TableGroup44)
        TableGroup43.Name = "group1"
        TableGroup43.ReportItem = Me.txtDisc14
        TableGroup51.Name = "group27"
        TableGroup51.ReportItem = Me.TextBox307
        TableGroup52.Name = "group32"
        TableGroup52.ReportItem = Me.TextBox308
        TableGroup53.Name = "group121"
        TableGroup53.ReportItem = Me.TextBox309
        TableGroup50.ChildGroups.Add(TableGroup51)
        TableGroup50.ChildGroups.Add(TableGroup52)
        TableGroup50.ChildGroups.Add(TableGroup53)
        TableGroup50.Name = "group26"
        TableGroup50.ReportItem = Me.txtTituloFI_15
        TableGroup49.ChildGroups.Add(TableGroup50)
        TableGroup49.Name = "group25"
        TableGroup49.ReportItem = Me.TextBox311
        TableGroup20.ChildGroups.Add(TableGroup49)
        TableGroup20.Name = "group20"
        TableGroup20.ReportItem = Me.TextBox312
        TableGroup60.Name = "group37"
        TableGroup60.ReportItem = Me.TextBox313
        TableGroup61.Name = "group70"
        TableGroup61.ReportItem = Me.TextBox317
        TableGroup59.ChildGroups.Add(TableGroup60)
        TableGroup59.ChildGroups.Add(TableGroup61)
        TableGroup59.Name = "group36"
        TableGroup59.ReportItem = Me.txtFI15
        TableGroup58.ChildGroups.Add(TableGroup59)
        TableGroup58.Name = "group35"
        TableGroup58.ReportItem = Me.txtFIFJ15
        TableGroup57.ChildGroups.Add(TableGroup58)
        TableGroup57.Name = "group34"
        TableGroup57.ReportItem = Me.txtTempos15
        TableGroup42.ChildGroups.Add(TableGroup20)
        TableGroup42.ChildGroups.Add(TableGroup57)
        TableGroup42.Name = "group15"
        TableGroup42.ReportItem = Me.txtDisc15
        TableGroup64.Name = "group40"
        TableGroup64.ReportItem = Me.TextBox323
        TableGroup65.Name = "group45"
        TableGroup65.ReportItem = Me.TextBox324
        TableGroup66.Name = "group122"
        TableGroup66.ReportItem = Me.TextBox325
        TableGroup63.ChildGroups.Add(TableGroup64)
        TableGroup63.ChildGroups.Add(TableGroup65)
        TableGroup63.ChildGroups.Add(TableGroup66)
        TableGroup63.Name = "group39"
        TableGroup63.ReportItem = Me.txtTituloFI_16
        TableGroup62.ChildGroups.Add(TableGroup63)
        TableGroup62.Name = "group38"
        TableGroup62.ReportItem = Me.TextBox327
        TableGroup56.ChildGroups.Add(TableGroup62)
        TableGroup56.Name = "group33"
        TableGroup56.ReportItem = Me.TextBox328
        TableGroup70.Name = "group50"
        TableGroup70.ReportItem = Me.TextBox329
        TableGroup71.Name = "group83"
        TableGroup71.ReportItem = Me.TextBox333
        TableGroup69.ChildGroups.Add(TableGroup70)
        TableGroup69.ChildGroups.Add(TableGroup71)
        TableGroup69.Name = "group49"
        TableGroup69.ReportItem = Me.txtFI16
        TableGroup68.ChildGroups.Add(TableGroup69)
        TableGroup68.Name = "group48"
        TableGroup68.ReportItem = Me.txtFIFJ16
        TableGroup67.ChildGroups.Add(TableGroup68)
        TableGroup67.Name = "group47"
        TableGroup67.ReportItem = Me.txtTempos16
        TableGroup55.ChildGroups.Add(TableGroup56)
        TableGroup55.ChildGroups.Add(TableGroup67)
        TableGroup55.Name = "group28"
        TableGroup55.ReportItem = Me.txtDisc16
        TableGroup75.Name = "group53"
        TableGroup75.ReportItem = Me.TextBox338
        TableGroup76.Name = "group58"
        TableGroup76.ReportItem = Me.TextBox339
        TableGroup77.Name = "group133"
        TableGroup77.ReportItem = Me.TextBox340
        TableGroup74.ChildGroups.Add(TableGroup75)
        TableGroup74.ChildGroups.Add(TableGroup76)
        TableGroup74.ChildGroups.Add(TableGroup77)
        TableGroup74.Name = "group52"
        TableGroup74.ReportItem = Me.txtTituloFI_17
        TableGroup73.ChildGroups.Add(TableGroup74)
        TableGroup73.Name = "group51"
        TableGroup73.ReportItem = Me.TextBox342
        TableGroup72.ChildGroups.Add(TableGroup73)
        TableGroup72.Name = "group46"
        TableGroup72.ReportItem = Me.TextBox343
        TableGroup81.Name = "group63"
        TableGroup81.ReportItem = Me.TextBox344
        TableGroup82.Name = "group107"
        TableGroup82.ReportItem = Me.TextBox349
        TableGroup80.ChildGroups.Add(TableGroup81)
        TableGroup80.ChildGroups.Add(TableGroup82)
        TableGroup80.Name = "group62"
        TableGroup80.ReportItem = Me.txtFI17
        TableGroup79.ChildGroups.Add(TableGroup80)
        TableGroup79.Name = "group61"
        TableGroup79.ReportItem = Me.txtFIFJ17
        TableGroup78.ChildGroups.Add(TableGroup79)
        TableGroup78.Name = "group60"
        TableGroup78.ReportItem = Me.txtTempos17
        TableGroup54.ChildGroups.Add(TableGroup72)
        TableGroup54.ChildGroups.Add(TableGroup78)
        TableGroup54.Name = "group41"
        TableGroup54.ReportItem = Me.txtDisc17
        TableGroup86.Name = "group66"
        TableGroup86.ReportItem = Me.TextBox354
        TableGroup87.Name = "group71"
        TableGroup87.ReportItem = Me.TextBox355
        TableGroup88.Name = "group134"
        TableGroup88.ReportItem = Me.TextBox356
        TableGroup85.ChildGroups.Add(TableGroup86)
        TableGroup85.ChildGroups.Add(TableGroup87)
        TableGroup85.ChildGroups.Add(TableGroup88)
        TableGroup85.Name = "group65"
        TableGroup85.ReportItem = Me.txtTituloFI_18
        TableGroup84.ChildGroups.Add(TableGroup85)
        TableGroup84.Name = "group64"
        TableGroup84.ReportItem = Me.TextBox358
        TableGroup83.ChildGroups.Add(TableGroup84)
        TableGroup83.Name = "group59"
        TableGroup83.ReportItem = Me.TextBox359
        TableGroup91.Name = "group76"
        TableGroup91.ReportItem = Me.TextBox360
        TableGroup92.Name = "group145"
        TableGroup92.ReportItem = Me.TextBox364
        TableGroup90.ChildGroups.Add(TableGroup91)
        TableGroup90.ChildGroups.Add(TableGroup92)
        TableGroup90.Name = "group75"
        TableGroup90.ReportItem = Me.txtFI18
        TableGroup89.ChildGroups.Add(TableGroup90)
        TableGroup89.Name = "group74"
        TableGroup89.ReportItem = Me.txtFIFJ18
        TableGroup7.ChildGroups.Add(TableGroup89)
        TableGroup7.Name = "group73"
        TableGroup7.ReportItem = Me.txtTempos18
        TableGroup6.ChildGroups.Add(TableGroup83)
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "group54"
        TableGroup6.ReportItem = Me.txtDisc18
        TableGroup97.Name = "group79"
        TableGroup97.ReportItem = Me.TextBox369
        TableGroup98.Name = "group84"
        TableGroup98.ReportItem = Me.TextBox370
        TableGroup99.Name = "group148"
        TableGroup99.ReportItem = Me.TextBox371
        TableGroup96.ChildGroups.Add(TableGroup97)
        TableGroup96.ChildGroups.Add(TableGroup98)
        TableGroup96.ChildGroups.Add(TableGroup99)
        TableGroup96.Name = "group78"
        TableGroup96.ReportItem = Me.txtTituloFI_19
        TableGroup95.ChildGroups.Add(TableGroup96)
        TableGroup95.Name = "group77"
        TableGroup95.ReportItem = Me.TextBox374
        TableGroup5.ChildGroups.Add(TableGroup95)
        TableGroup5.Name = "group72"
        TableGroup5.ReportItem = Me.TextBox375
        TableGroup102.Name = "group89"
        TableGroup102.ReportItem = Me.TextBox376
        TableGroup103.Name = "group158"
        TableGroup103.ReportItem = Me.TextBox380
        TableGroup101.ChildGroups.Add(TableGroup102)
        TableGroup101.ChildGroups.Add(TableGroup103)
        TableGroup101.Name = "group88"
        TableGroup101.ReportItem = Me.txtFI19
        TableGroup100.ChildGroups.Add(TableGroup101)
        TableGroup100.Name = "group87"
        TableGroup100.ReportItem = Me.txtFIFJ19
        TableGroup16.ChildGroups.Add(TableGroup100)
        TableGroup16.Name = "group86"
        TableGroup16.ReportItem = Me.txtTempos19
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup16)
        TableGroup4.Name = "group67"
        TableGroup4.ReportItem = Me.txtDisc19
        TableGroup108.Name = "group92"
        TableGroup108.ReportItem = Me.TextBox385
        TableGroup109.Name = "group97"
        TableGroup109.ReportItem = Me.TextBox386
        TableGroup110.Name = "group150"
        TableGroup110.ReportItem = Me.TextBox387
        TableGroup107.ChildGroups.Add(TableGroup108)
        TableGroup107.ChildGroups.Add(TableGroup109)
        TableGroup107.ChildGroups.Add(TableGroup110)
        TableGroup107.Name = "group91"
        TableGroup107.ReportItem = Me.txtTituloFI_20
        TableGroup106.ChildGroups.Add(TableGroup107)
        TableGroup106.Name = "group90"
        TableGroup106.ReportItem = Me.TextBox389
        TableGroup105.ChildGroups.Add(TableGroup106)
        TableGroup105.Name = "group85"
        TableGroup105.ReportItem = Me.TextBox390
        TableGroup114.Name = "group102"
        TableGroup114.ReportItem = Me.TextBox391
        TableGroup115.Name = "group163"
        TableGroup115.ReportItem = Me.TextBox395
        TableGroup113.ChildGroups.Add(TableGroup114)
        TableGroup113.ChildGroups.Add(TableGroup115)
        TableGroup113.Name = "group101"
        TableGroup113.ReportItem = Me.txtFI20
        TableGroup112.ChildGroups.Add(TableGroup113)
        TableGroup112.Name = "group100"
        TableGroup112.ReportItem = Me.txtFIFJ20
        TableGroup111.ChildGroups.Add(TableGroup112)
        TableGroup111.Name = "group99"
        TableGroup111.ReportItem = Me.txtTempos20
        TableGroup104.ChildGroups.Add(TableGroup105)
        TableGroup104.ChildGroups.Add(TableGroup111)
        TableGroup104.Name = "group80"
        TableGroup104.ReportItem = Me.txtDisc20
        TableGroup120.Name = "group105"
        TableGroup120.ReportItem = Me.TextBox400
        TableGroup121.Name = "group110"
        TableGroup121.ReportItem = Me.TextBox401
        TableGroup122.Name = "group159"
        TableGroup122.ReportItem = Me.TextBox402
        TableGroup119.ChildGroups.Add(TableGroup120)
        TableGroup119.ChildGroups.Add(TableGroup121)
        TableGroup119.ChildGroups.Add(TableGroup122)
        TableGroup119.Name = "group104"
        TableGroup119.ReportItem = Me.txtTituloFI_21
        TableGroup118.ChildGroups.Add(TableGroup119)
        TableGroup118.Name = "group103"
        TableGroup118.ReportItem = Me.TextBox404
        TableGroup117.ChildGroups.Add(TableGroup118)
        TableGroup117.Name = "group98"
        TableGroup117.ReportItem = Me.TextBox405
        TableGroup126.Name = "group115"
        TableGroup126.ReportItem = Me.TextBox406
        TableGroup127.Name = "group165"
        TableGroup127.ReportItem = Me.TextBox410
        TableGroup125.ChildGroups.Add(TableGroup126)
        TableGroup125.ChildGroups.Add(TableGroup127)
        TableGroup125.Name = "group114"
        TableGroup125.ReportItem = Me.txtFI21
        TableGroup124.ChildGroups.Add(TableGroup125)
        TableGroup124.Name = "group113"
        TableGroup124.ReportItem = Me.txtFIFJ21
        TableGroup123.ChildGroups.Add(TableGroup124)
        TableGroup123.Name = "group112"
        TableGroup123.ReportItem = Me.txtTempos21
        TableGroup116.ChildGroups.Add(TableGroup117)
        TableGroup116.ChildGroups.Add(TableGroup123)
        TableGroup116.Name = "group93"
        TableGroup116.ReportItem = Me.txtDisc21
        TableGroup132.Name = "group120"
        TableGroup132.ReportItem = Me.TextBox415
        TableGroup133.Name = "group123"
        TableGroup133.ReportItem = Me.TextBox416
        TableGroup134.Name = "group168"
        TableGroup134.ReportItem = Me.TextBox417
        TableGroup131.ChildGroups.Add(TableGroup132)
        TableGroup131.ChildGroups.Add(TableGroup133)
        TableGroup131.ChildGroups.Add(TableGroup134)
        TableGroup131.Name = "group119"
        TableGroup131.ReportItem = Me.txtTituloFI_22
        TableGroup130.ChildGroups.Add(TableGroup131)
        TableGroup130.Name = "group118"
        TableGroup130.ReportItem = Me.TextBox419
        TableGroup129.ChildGroups.Add(TableGroup130)
        TableGroup129.Name = "group117"
        TableGroup129.ReportItem = Me.TextBox420
        TableGroup138.Name = "group128"
        TableGroup138.ReportItem = Me.TextBox421
        TableGroup139.Name = "group170"
        TableGroup139.ReportItem = Me.TextBox425
        TableGroup137.ChildGroups.Add(TableGroup138)
        TableGroup137.ChildGroups.Add(TableGroup139)
        TableGroup137.Name = "group127"
        TableGroup137.ReportItem = Me.txtFI22
        TableGroup136.ChildGroups.Add(TableGroup137)
        TableGroup136.Name = "group126"
        TableGroup136.ReportItem = Me.txtFIFJ22
        TableGroup135.ChildGroups.Add(TableGroup136)
        TableGroup135.Name = "group125"
        TableGroup135.ReportItem = Me.txtTempos22
        TableGroup128.ChildGroups.Add(TableGroup129)
        TableGroup128.ChildGroups.Add(TableGroup135)
        TableGroup128.Name = "group116"
        TableGroup128.ReportItem = Me.txtDisc22
        TableGroup144.Name = "group131"
        TableGroup144.ReportItem = Me.TextBox430
        TableGroup145.Name = "group136"
        TableGroup145.ReportItem = Me.TextBox431
        TableGroup146.Name = "group173"
        TableGroup146.ReportItem = Me.TextBox432
        TableGroup143.ChildGroups.Add(TableGroup144)
        TableGroup143.ChildGroups.Add(TableGroup145)
        TableGroup143.ChildGroups.Add(TableGroup146)
        TableGroup143.Name = "group130"
        TableGroup143.ReportItem = Me.txtTituloFI_23
        TableGroup142.ChildGroups.Add(TableGroup143)
        TableGroup142.Name = "group129"
        TableGroup142.ReportItem = Me.TextBox434
        TableGroup141.ChildGroups.Add(TableGroup142)
        TableGroup141.Name = "group124"
        TableGroup141.ReportItem = Me.TextBox435
        TableGroup150.Name = "group141"
        TableGroup150.ReportItem = Me.TextBox436
        TableGroup151.Name = "group175"
        TableGroup151.ReportItem = Me.TextBox440
        TableGroup149.ChildGroups.Add(TableGroup150)
        TableGroup149.ChildGroups.Add(TableGroup151)
        TableGroup149.Name = "group140"
        TableGroup149.ReportItem = Me.txtFI23
        TableGroup148.ChildGroups.Add(TableGroup149)
        TableGroup148.Name = "group139"
        TableGroup148.ReportItem = Me.txtFIFJ23
        TableGroup147.ChildGroups.Add(TableGroup148)
        TableGroup147.Name = "group138"
        TableGroup147.ReportItem = Me.txtTempos23
        TableGroup140.ChildGroups.Add(TableGroup141)
        TableGroup140.ChildGroups.Add(TableGroup147)
        TableGroup140.Name = "group106"
        TableGroup140.ReportItem = Me.txtDisc23
        TableGroup156.Name = "group144"
        TableGroup156.ReportItem = Me.TextBox445
        TableGroup157.Name = "group149"
        TableGroup157.ReportItem = Me.TextBox446
        TableGroup158.Name = "group178"
        TableGroup158.ReportItem = Me.TextBox447
        TableGroup155.ChildGroups.Add(TableGroup156)
        TableGroup155.ChildGroups.Add(TableGroup157)
        TableGroup155.ChildGroups.Add(TableGroup158)
        TableGroup155.Name = "group143"
        TableGroup155.ReportItem = Me.txtTituloFI_24
        TableGroup154.ChildGroups.Add(TableGroup155)
        TableGroup154.Name = "group142"
        TableGroup154.ReportItem = Me.TextBox449
        TableGroup153.ChildGroups.Add(TableGroup154)
        TableGroup153.Name = "group137"
        TableGroup153.ReportItem = Me.TextBox450
        TableGroup162.Name = "group154"
        TableGroup162.ReportItem = Me.TextBox451
        TableGroup163.Name = "group180"
        TableGroup163.ReportItem = Me.TextBox455
        TableGroup161.ChildGroups.Add(TableGroup162)
        TableGroup161.ChildGroups.Add(TableGroup163)
        TableGroup161.Name = "group153"
        TableGroup161.ReportItem = Me.txtFI24
        TableGroup160.ChildGroups.Add(TableGroup161)
        TableGroup160.Name = "group152"
        TableGroup160.ReportItem = Me.txtFIFJ24
        TableGroup159.ChildGroups.Add(TableGroup160)
        TableGroup159.Name = "group151"
        TableGroup159.ReportItem = Me.txtTempos24
        TableGroup152.ChildGroups.Add(TableGroup153)
        TableGroup152.ChildGroups.Add(TableGroup159)
        TableGroup152.Name = "group132"
        TableGroup152.ReportItem = Me.txtDisc24
        TableGroup166.Name = "group196"
        TableGroup166.ReportItem = Me.TextBox460
        TableGroup167.Name = "group201"
        TableGroup167.ReportItem = Me.TextBox461
        TableGroup168.Name = "group181"
        TableGroup168.ReportItem = Me.TextBox462
        TableGroup169.Name = "group182"
        TableGroup169.ReportItem = Me.TextBox463
        TableGroup170.Name = "group206"
        TableGroup170.ReportItem = Me.TextBox464
        TableGroup165.ChildGroups.Add(TableGroup166)
        TableGroup165.ChildGroups.Add(TableGroup167)
        TableGroup165.ChildGroups.Add(TableGroup168)
        TableGroup165.ChildGroups.Add(TableGroup169)
        TableGroup165.ChildGroups.Add(TableGroup170)
        TableGroup165.Name = "group184"
        TableGroup165.ReportItem = Me.TextBox465
        TableGroup171.Name = "group189"
        TableGroup171.ReportItem = Me.TextBox466
        Me.Table2.ColumnGroups.Add(TableGroup1)
        Me.Table2.ColumnGroups.Add(TableGroup28)
        Me.Table2.ColumnGroups.Add(TableGroup43)
        Me.Table2.ColumnGroups.Add(TableGroup42)
        Me.Table2.ColumnGroups.Add(TableGroup55)
        Me.Table2.ColumnGroups.Add(TableGroup54)
        Me.Table2.ColumnGroups.Add(TableGroup6)
        Me.Table2.ColumnGroups.Add(TableGroup4)
        Me.Table2.ColumnGroups.Add(TableGroup104)
        Me.Table2.ColumnGroups.Add(TableGroup116)
        Me.Table2.ColumnGroups.Add(TableGroup128)
        Me.Table2.ColumnGroups.Add(TableGroup140)
        Me.Table2.ColumnGroups.Add(TableGroup152)
        Me.Table2.ColumnGroups.Add(TableGroup165)
        Me.Table2.ColumnGroups.Add(TableGroup171)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox110, Me.TextBox111, Me.TextBox117, Me.TextBox118, Me.TextBox121, Me.TextBox124, Me.TextBox130, Me.TextBox131, Me.TextBox133, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox140, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox152, Me.TextBox153, Me.TextBox155, Me.TextBox158, Me.TextBox159, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox171, Me.TextBox185, Me.TextBox187, Me.TextBox192, Me.TextBox219, Me.TextBox220, Me.TextBox221, Me.TextBox222, Me.TextBox223, Me.TextBox225, Me.TextBox226, Me.TextBox227, Me.TextBox229, Me.TextBox231, Me.TextBox232, Me.TextBox162, Me.TextBox186, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox194, Me.TextBox195, Me.TextBox197, Me.TextBox198, Me.TextBox200, Me.TextBox202, Me.TextBox204, Me.TextBox177, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox208, Me.TextBox233, Me.txtDisc13, Me.TextBox261, Me.TextBox257, Me.txtTituloFI_13, Me.TextBox235, Me.TextBox238, Me.TextBox239, Me.txtTempos13, Me.txtFIFJ13, Me.txtFI13, Me.TextBox268, Me.TextBox284, Me.txtDisc14, Me.TextBox297, Me.TextBox296, Me.txtTituloFI_14, Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.txtTempos14, Me.txtFIFJ14, Me.txtFI14, Me.TextBox298, Me.TextBox302, Me.txtDisc15, Me.TextBox312, Me.TextBox311, Me.txtTituloFI_15, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.txtTempos15, Me.txtFIFJ15, Me.txtFI15, Me.TextBox313, Me.TextBox317, Me.txtDisc16, Me.TextBox328, Me.TextBox327, Me.txtTituloFI_16, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.txtTempos16, Me.txtFIFJ16, Me.txtFI16, Me.TextBox329, Me.TextBox333, Me.txtDisc17, Me.TextBox343, Me.TextBox342, Me.txtTituloFI_17, Me.TextBox338, Me.TextBox339, Me.TextBox340, Me.txtTempos17, Me.txtFIFJ17, Me.txtFI17, Me.TextBox344, Me.TextBox349, Me.txtDisc18, Me.TextBox359, Me.TextBox358, Me.txtTituloFI_18, Me.TextBox354, Me.TextBox355, Me.TextBox356, Me.txtTempos18, Me.txtFIFJ18, Me.txtFI18, Me.TextBox360, Me.TextBox364, Me.txtDisc19, Me.TextBox375, Me.TextBox374, Me.txtTituloFI_19, Me.TextBox369, Me.TextBox370, Me.TextBox371, Me.txtTempos19, Me.txtFIFJ19, Me.txtFI19, Me.TextBox376, Me.TextBox380, Me.txtDisc20, Me.TextBox390, Me.TextBox389, Me.txtTituloFI_20, Me.TextBox385, Me.TextBox386, Me.TextBox387, Me.txtTempos20, Me.txtFIFJ20, Me.txtFI20, Me.TextBox391, Me.TextBox395, Me.txtDisc21, Me.TextBox405, Me.TextBox404, Me.txtTituloFI_21, Me.TextBox400, Me.TextBox401, Me.TextBox402, Me.txtTempos21, Me.txtFIFJ21, Me.txtFI21, Me.TextBox406, Me.TextBox410, Me.txtDisc22, Me.TextBox420, Me.TextBox419, Me.txtTituloFI_22, Me.TextBox415, Me.TextBox416, Me.TextBox417, Me.txtTempos22, Me.txtFIFJ22, Me.txtFI22, Me.TextBox421, Me.TextBox425, Me.txtDisc23, Me.TextBox435, Me.TextBox434, Me.txtTituloFI_23, Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.txtTempos23, Me.txtFIFJ23, Me.txtFI23, Me.TextBox436, Me.TextBox440, Me.txtDisc24, Me.TextBox450, Me.TextBox449, Me.txtTituloFI_24, Me.TextBox445, Me.TextBox446, Me.TextBox447, Me.txtTempos24, Me.txtFIFJ24, Me.txtFI24, Me.TextBox451, Me.TextBox455, Me.TextBox465, Me.TextBox460, Me.TextBox461, Me.TextBox462, Me.TextBox463, Me.TextBox464, Me.TextBox466})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table2.Name = "Table2"
        TableGroup173.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup173.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(TableGroup173)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R))
        Me.Table2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
#End Region

End Class
