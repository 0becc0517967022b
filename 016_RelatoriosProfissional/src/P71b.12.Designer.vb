Partial Class P71b
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart14()

        Dim TableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        TableGroup.Name = "tableGroup"
        TableGroup.ReportItem = Me.TextBox16
        TableGroup5.Name = "group2"
        TableGroup5.ReportItem = Me.TextBox3
        TableGroup6.Name = "group3"
        TableGroup6.ReportItem = Me.TextBox38
        TableGroup7.Name = "group29"
        TableGroup7.ReportItem = Me.TextBox319
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup6)
        TableGroup4.ChildGroups.Add(TableGroup7)
        TableGroup4.Name = "group5"
        TableGroup4.ReportItem = Me.txtTituloFI_1
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "group8"
        TableGroup3.ReportItem = Me.TextBox14
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "group11"
        TableGroup2.ReportItem = Me.TextBox11
        TableGroup11.Name = "group13"
        TableGroup11.ReportItem = Me.TextBox69
        TableGroup12.Name = "group31"
        TableGroup12.ReportItem = Me.TextBox57
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.Name = "group10"
        TableGroup10.ReportItem = Me.txtFI1
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "group7"
        TableGroup9.ReportItem = Me.txtFIFJ1
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "group4"
        TableGroup8.ReportItem = Me.txtTempos1
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup8)
        TableGroup1.Name = "tableGroup1"
        TableGroup1.ReportItem = Me.txtDisc1
        TableGroup17.Name = "group14"
        TableGroup17.ReportItem = Me.TextBox19
        TableGroup18.Name = "group19"
        TableGroup18.ReportItem = Me.TextBox18
        TableGroup19.Name = "group111"
        TableGroup19.ReportItem = Me.TextBox191
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.ChildGroups.Add(TableGroup18)
        TableGroup16.ChildGroups.Add(TableGroup19)
        TableGroup16.Name = "group12"
        TableGroup16.ReportItem = Me.txtTituloFI_2
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "group9"
        TableGroup15.ReportItem = Me.TextBox72
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "group6"
        TableGroup14.ReportItem = Me.TextBox23
        TableGroup23.Name = "group24"
        TableGroup23.ReportItem = Me.TextBox199
        TableGroup24.Name = "group55"
        TableGroup24.ReportItem = Me.TextBox92
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.ChildGroups.Add(TableGroup24)
        TableGroup22.Name = "group23"
        TableGroup22.ReportItem = Me.txtFI2
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "group22"
        TableGroup21.ReportItem = Me.txtFIFJ2
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "group21"
        TableGroup20.ReportItem = Me.txtTempos2
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.ChildGroups.Add(TableGroup20)
        TableGroup13.Name = "group1"
        TableGroup13.ReportItem = Me.txtDisc2
        TableGroup29.Name = "group27"
        TableGroup29.ReportItem = Me.TextBox230
        TableGroup30.Name = "group32"
        TableGroup30.ReportItem = Me.TextBox228
        TableGroup31.Name = "group121"
        TableGroup31.ReportItem = Me.TextBox193
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.ChildGroups.Add(TableGroup30)
        TableGroup28.ChildGroups.Add(TableGroup31)
        TableGroup28.Name = "group26"
        TableGroup28.ReportItem = Me.txtTituloFI_3
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "group25"
        TableGroup27.ReportItem = Me.TextBox12
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Name = "group20"
        TableGroup26.ReportItem = Me.TextBox9
        TableGroup35.Name = "group37"
        TableGroup35.ReportItem = Me.TextBox26
        TableGroup36.Name = "group70"
        TableGroup36.ReportItem = Me.TextBox120
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.ChildGroups.Add(TableGroup36)
        TableGroup34.Name = "group36"
        TableGroup34.ReportItem = Me.txtFI3
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.Name = "group35"
        TableGroup33.ReportItem = Me.txtFIFJ3
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.Name = "group34"
        TableGroup32.ReportItem = Me.txtTempos3
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup25.ChildGroups.Add(TableGroup32)
        TableGroup25.Name = "group15"
        TableGroup25.ReportItem = Me.txtDisc3
        TableGroup41.Name = "group40"
        TableGroup41.ReportItem = Me.TextBox36
        TableGroup42.Name = "group45"
        TableGroup42.ReportItem = Me.TextBox42
        TableGroup43.Name = "group122"
        TableGroup43.ReportItem = Me.TextBox196
        TableGroup40.ChildGroups.Add(TableGroup41)
        TableGroup40.ChildGroups.Add(TableGroup42)
        TableGroup40.ChildGroups.Add(TableGroup43)
        TableGroup40.Name = "group39"
        TableGroup40.ReportItem = Me.txtTituloFI_4
        TableGroup39.ChildGroups.Add(TableGroup40)
        TableGroup39.Name = "group38"
        TableGroup39.ReportItem = Me.TextBox34
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.Name = "group33"
        TableGroup38.ReportItem = Me.TextBox24
        TableGroup47.Name = "group50"
        TableGroup47.ReportItem = Me.TextBox201
        TableGroup48.Name = "group83"
        TableGroup48.ReportItem = Me.TextBox151
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup46.ChildGroups.Add(TableGroup48)
        TableGroup46.Name = "group49"
        TableGroup46.ReportItem = Me.txtFI4
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup45.Name = "group48"
        TableGroup45.ReportItem = Me.txtFIFJ4
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup44.Name = "group47"
        TableGroup44.ReportItem = Me.txtTempos4
        TableGroup37.ChildGroups.Add(TableGroup38)
        TableGroup37.ChildGroups.Add(TableGroup44)
        TableGroup37.Name = "group28"
        TableGroup37.ReportItem = Me.txtDisc4
        TableGroup53.Name = "group53"
        TableGroup53.ReportItem = Me.TextBox52
        TableGroup54.Name = "group58"
        TableGroup54.ReportItem = Me.TextBox58
        TableGroup55.Name = "group133"
        TableGroup55.ReportItem = Me.TextBox48
        TableGroup52.ChildGroups.Add(TableGroup53)
        TableGroup52.ChildGroups.Add(TableGroup54)
        TableGroup52.ChildGroups.Add(TableGroup55)
        TableGroup52.Name = "group52"
        TableGroup52.ReportItem = Me.txtTituloFI_5
        TableGroup51.ChildGroups.Add(TableGroup52)
        TableGroup51.Name = "group51"
        TableGroup51.ReportItem = Me.TextBox50
        TableGroup50.ChildGroups.Add(TableGroup51)
        TableGroup50.Name = "group46"
        TableGroup50.ReportItem = Me.TextBox25
        TableGroup59.Name = "group63"
        TableGroup59.ReportItem = Me.TextBox205
        TableGroup60.Name = "group107"
        TableGroup60.ReportItem = Me.TextBox163
        TableGroup58.ChildGroups.Add(TableGroup59)
        TableGroup58.ChildGroups.Add(TableGroup60)
        TableGroup58.Name = "group62"
        TableGroup58.ReportItem = Me.txtFI5
        TableGroup57.ChildGroups.Add(TableGroup58)
        TableGroup57.Name = "group61"
        TableGroup57.ReportItem = Me.txtFIFJ5
        TableGroup56.ChildGroups.Add(TableGroup57)
        TableGroup56.Name = "group60"
        TableGroup56.ReportItem = Me.txtTempos5
        TableGroup49.ChildGroups.Add(TableGroup50)
        TableGroup49.ChildGroups.Add(TableGroup56)
        TableGroup49.Name = "group41"
        TableGroup49.ReportItem = Me.txtDisc5
        TableGroup65.Name = "group66"
        TableGroup65.ReportItem = Me.TextBox68
        TableGroup66.Name = "group71"
        TableGroup66.ReportItem = Me.TextBox74
        TableGroup67.Name = "group134"
        TableGroup67.ReportItem = Me.TextBox274
        TableGroup64.ChildGroups.Add(TableGroup65)
        TableGroup64.ChildGroups.Add(TableGroup66)
        TableGroup64.ChildGroups.Add(TableGroup67)
        TableGroup64.Name = "group65"
        TableGroup64.ReportItem = Me.txtTituloFI_6
        TableGroup63.ChildGroups.Add(TableGroup64)
        TableGroup63.Name = "group64"
        TableGroup63.ReportItem = Me.TextBox66
        TableGroup62.ChildGroups.Add(TableGroup63)
        TableGroup62.Name = "group59"
        TableGroup62.ReportItem = Me.TextBox28
        TableGroup71.Name = "group76"
        TableGroup71.ReportItem = Me.TextBox281
        TableGroup72.Name = "group145"
        TableGroup72.ReportItem = Me.TextBox64
        TableGroup70.ChildGroups.Add(TableGroup71)
        TableGroup70.ChildGroups.Add(TableGroup72)
        TableGroup70.Name = "group75"
        TableGroup70.ReportItem = Me.txtFI6
        TableGroup69.ChildGroups.Add(TableGroup70)
        TableGroup69.Name = "group74"
        TableGroup69.ReportItem = Me.txtFIFJ6
        TableGroup68.ChildGroups.Add(TableGroup69)
        TableGroup68.Name = "group73"
        TableGroup68.ReportItem = Me.txtTempos6
        TableGroup61.ChildGroups.Add(TableGroup62)
        TableGroup61.ChildGroups.Add(TableGroup68)
        TableGroup61.Name = "group54"
        TableGroup61.ReportItem = Me.txtDisc6
        TableGroup77.Name = "group79"
        TableGroup77.ReportItem = Me.TextBox84
        TableGroup78.Name = "group84"
        TableGroup78.ReportItem = Me.TextBox90
        TableGroup79.Name = "group148"
        TableGroup79.ReportItem = Me.TextBox224
        TableGroup76.ChildGroups.Add(TableGroup77)
        TableGroup76.ChildGroups.Add(TableGroup78)
        TableGroup76.ChildGroups.Add(TableGroup79)
        TableGroup76.Name = "group78"
        TableGroup76.ReportItem = Me.txtTituloFI_7
        TableGroup75.ChildGroups.Add(TableGroup76)
        TableGroup75.Name = "group77"
        TableGroup75.ReportItem = Me.TextBox73
        TableGroup74.ChildGroups.Add(TableGroup75)
        TableGroup74.Name = "group72"
        TableGroup74.ReportItem = Me.TextBox39
        TableGroup83.Name = "group89"
        TableGroup83.ReportItem = Me.TextBox80
        TableGroup84.Name = "group158"
        TableGroup84.ReportItem = Me.TextBox237
        TableGroup82.ChildGroups.Add(TableGroup83)
        TableGroup82.ChildGroups.Add(TableGroup84)
        TableGroup82.Name = "group88"
        TableGroup82.ReportItem = Me.txtFI7
        TableGroup81.ChildGroups.Add(TableGroup82)
        TableGroup81.Name = "group87"
        TableGroup81.ReportItem = Me.txtFIFJ7
        TableGroup80.ChildGroups.Add(TableGroup81)
        TableGroup80.Name = "group86"
        TableGroup80.ReportItem = Me.txtTempos7
        TableGroup73.ChildGroups.Add(TableGroup74)
        TableGroup73.ChildGroups.Add(TableGroup80)
        TableGroup73.Name = "group67"
        TableGroup73.ReportItem = Me.txtDisc7
        TableGroup89.Name = "group92"
        TableGroup89.ReportItem = Me.TextBox100
        TableGroup90.Name = "group97"
        TableGroup90.ReportItem = Me.TextBox106
        TableGroup91.Name = "group150"
        TableGroup91.ReportItem = Me.TextBox242
        TableGroup88.ChildGroups.Add(TableGroup89)
        TableGroup88.ChildGroups.Add(TableGroup90)
        TableGroup88.ChildGroups.Add(TableGroup91)
        TableGroup88.Name = "group91"
        TableGroup88.ReportItem = Me.txtTituloFI_8
        TableGroup87.ChildGroups.Add(TableGroup88)
        TableGroup87.Name = "group90"
        TableGroup87.ReportItem = Me.TextBox76
        TableGroup86.ChildGroups.Add(TableGroup87)
        TableGroup86.Name = "group85"
        TableGroup86.ReportItem = Me.TextBox40
        TableGroup95.Name = "group102"
        TableGroup95.ReportItem = Me.TextBox96
        TableGroup96.Name = "group163"
        TableGroup96.ReportItem = Me.TextBox240
        TableGroup94.ChildGroups.Add(TableGroup95)
        TableGroup94.ChildGroups.Add(TableGroup96)
        TableGroup94.Name = "group101"
        TableGroup94.ReportItem = Me.txtFI8
        TableGroup93.ChildGroups.Add(TableGroup94)
        TableGroup93.Name = "group100"
        TableGroup93.ReportItem = Me.txtFIFJ8
        TableGroup92.ChildGroups.Add(TableGroup93)
        TableGroup92.Name = "group99"
        TableGroup92.ReportItem = Me.txtTempos8
        TableGroup85.ChildGroups.Add(TableGroup86)
        TableGroup85.ChildGroups.Add(TableGroup92)
        TableGroup85.Name = "group80"
        TableGroup85.ReportItem = Me.txtDisc8
        TableGroup101.Name = "group105"
        TableGroup101.ReportItem = Me.TextBox116
        TableGroup102.Name = "group110"
        TableGroup102.ReportItem = Me.TextBox122
        TableGroup103.Name = "group159"
        TableGroup103.ReportItem = Me.TextBox245
        TableGroup100.ChildGroups.Add(TableGroup101)
        TableGroup100.ChildGroups.Add(TableGroup102)
        TableGroup100.ChildGroups.Add(TableGroup103)
        TableGroup100.Name = "group104"
        TableGroup100.ReportItem = Me.txtTituloFI_9
        TableGroup99.ChildGroups.Add(TableGroup100)
        TableGroup99.Name = "group103"
        TableGroup99.ReportItem = Me.TextBox82
        TableGroup98.ChildGroups.Add(TableGroup99)
        TableGroup98.Name = "group98"
        TableGroup98.ReportItem = Me.TextBox41
        TableGroup107.Name = "group115"
        TableGroup107.ReportItem = Me.TextBox112
        TableGroup108.Name = "group165"
        TableGroup108.ReportItem = Me.TextBox241
        TableGroup106.ChildGroups.Add(TableGroup107)
        TableGroup106.ChildGroups.Add(TableGroup108)
        TableGroup106.Name = "group114"
        TableGroup106.ReportItem = Me.txtFI9
        TableGroup105.ChildGroups.Add(TableGroup106)
        TableGroup105.Name = "group113"
        TableGroup105.ReportItem = Me.txtFIFJ9
        TableGroup104.ChildGroups.Add(TableGroup105)
        TableGroup104.Name = "group112"
        TableGroup104.ReportItem = Me.txtTempos9
        TableGroup97.ChildGroups.Add(TableGroup98)
        TableGroup97.ChildGroups.Add(TableGroup104)
        TableGroup97.Name = "group93"
        TableGroup97.ReportItem = Me.txtDisc9
        TableGroup113.Name = "group120"
        TableGroup113.ReportItem = Me.TextBox132
        TableGroup114.Name = "group123"
        TableGroup114.ReportItem = Me.TextBox138
        TableGroup115.Name = "group168"
        TableGroup115.ReportItem = Me.TextBox256
        TableGroup112.ChildGroups.Add(TableGroup113)
        TableGroup112.ChildGroups.Add(TableGroup114)
        TableGroup112.ChildGroups.Add(TableGroup115)
        TableGroup112.Name = "group119"
        TableGroup112.ReportItem = Me.txtTituloFI_10
        TableGroup111.ChildGroups.Add(TableGroup112)
        TableGroup111.Name = "group118"
        TableGroup111.ReportItem = Me.TextBox87
        TableGroup110.ChildGroups.Add(TableGroup111)
        TableGroup110.Name = "group117"
        TableGroup110.ReportItem = Me.TextBox44
        TableGroup119.Name = "group128"
        TableGroup119.ReportItem = Me.TextBox128
        TableGroup120.Name = "group170"
        TableGroup120.ReportItem = Me.TextBox260
        TableGroup118.ChildGroups.Add(TableGroup119)
        TableGroup118.ChildGroups.Add(TableGroup120)
        TableGroup118.Name = "group127"
        TableGroup118.ReportItem = Me.txtFI10
        TableGroup117.ChildGroups.Add(TableGroup118)
        TableGroup117.Name = "group126"
        TableGroup117.ReportItem = Me.txtFIFJ10
        TableGroup116.ChildGroups.Add(TableGroup117)
        TableGroup116.Name = "group125"
        TableGroup116.ReportItem = Me.txtTempos10
        TableGroup109.ChildGroups.Add(TableGroup110)
        TableGroup109.ChildGroups.Add(TableGroup116)
        TableGroup109.Name = "group116"
        TableGroup109.ReportItem = Me.txtDisc10
        TableGroup125.Name = "group131"
        TableGroup125.ReportItem = Me.TextBox150
        TableGroup126.Name = "group136"
        TableGroup126.ReportItem = Me.TextBox154
        TableGroup127.Name = "group173"
        TableGroup127.ReportItem = Me.TextBox264
        TableGroup124.ChildGroups.Add(TableGroup125)
        TableGroup124.ChildGroups.Add(TableGroup126)
        TableGroup124.ChildGroups.Add(TableGroup127)
        TableGroup124.Name = "group130"
        TableGroup124.ReportItem = Me.txtTituloFI_11
        TableGroup123.ChildGroups.Add(TableGroup124)
        TableGroup123.Name = "group129"
        TableGroup123.ReportItem = Me.TextBox88
        TableGroup122.ChildGroups.Add(TableGroup123)
        TableGroup122.Name = "group124"
        TableGroup122.ReportItem = Me.TextBox55
        TableGroup131.Name = "group141"
        TableGroup131.ReportItem = Me.TextBox144
        TableGroup132.Name = "group175"
        TableGroup132.ReportItem = Me.TextBox267
        TableGroup130.ChildGroups.Add(TableGroup131)
        TableGroup130.ChildGroups.Add(TableGroup132)
        TableGroup130.Name = "group140"
        TableGroup130.ReportItem = Me.txtFI11
        TableGroup129.ChildGroups.Add(TableGroup130)
        TableGroup129.Name = "group139"
        TableGroup129.ReportItem = Me.txtFIFJ11
        TableGroup128.ChildGroups.Add(TableGroup129)
        TableGroup128.Name = "group138"
        TableGroup128.ReportItem = Me.txtTempos11
        TableGroup121.ChildGroups.Add(TableGroup122)
        TableGroup121.ChildGroups.Add(TableGroup128)
        TableGroup121.Name = "group106"
        TableGroup121.ReportItem = Me.txtDisc11
        TableGroup137.Name = "group144"
        TableGroup137.ReportItem = Me.TextBox164
        TableGroup138.Name = "group149"
        TableGroup138.ReportItem = Me.TextBox170
        TableGroup139.Name = "group178"
        TableGroup139.ReportItem = Me.TextBox271
        TableGroup136.ChildGroups.Add(TableGroup137)
        TableGroup136.ChildGroups.Add(TableGroup138)
        TableGroup136.ChildGroups.Add(TableGroup139)
        TableGroup136.Name = "group143"
        TableGroup136.ReportItem = Me.txtTituloFI_12
        TableGroup135.ChildGroups.Add(TableGroup136)
        TableGroup135.Name = "group142"
        TableGroup135.ReportItem = Me.TextBox89
        TableGroup134.ChildGroups.Add(TableGroup135)
        TableGroup134.Name = "group137"
        TableGroup134.ReportItem = Me.TextBox56
        TableGroup143.Name = "group154"
        TableGroup143.ReportItem = Me.TextBox160
        TableGroup144.Name = "group180"
        TableGroup144.ReportItem = Me.TextBox291
        TableGroup142.ChildGroups.Add(TableGroup143)
        TableGroup142.ChildGroups.Add(TableGroup144)
        TableGroup142.Name = "group153"
        TableGroup142.ReportItem = Me.txtFI12
        TableGroup141.ChildGroups.Add(TableGroup142)
        TableGroup141.Name = "group152"
        TableGroup141.ReportItem = Me.txtFIFJ12
        TableGroup140.ChildGroups.Add(TableGroup141)
        TableGroup140.Name = "group151"
        TableGroup140.ReportItem = Me.txtTempos12
        TableGroup133.ChildGroups.Add(TableGroup134)
        TableGroup133.ChildGroups.Add(TableGroup140)
        TableGroup133.Name = "group132"
        TableGroup133.ReportItem = Me.txtDisc12
        TableGroup146.Name = "group196"
        TableGroup146.ReportItem = Me.TextBox243
        TableGroup147.Name = "group201"
        TableGroup147.ReportItem = Me.TextBox54
        TableGroup148.Name = "group181"
        TableGroup148.ReportItem = Me.TextBox278
        TableGroup149.Name = "group182"
        TableGroup149.ReportItem = Me.TextBox22
        TableGroup150.Name = "group206"
        TableGroup150.ReportItem = Me.TextBox146
        TableGroup145.ChildGroups.Add(TableGroup146)
        TableGroup145.ChildGroups.Add(TableGroup147)
        TableGroup145.ChildGroups.Add(TableGroup148)
        TableGroup145.ChildGroups.Add(TableGroup149)
        TableGroup145.ChildGroups.Add(TableGroup150)
        TableGroup145.Name = "group184"
        TableGroup145.ReportItem = Me.TextBox1
        TableGroup151.Name = "group189"
        TableGroup151.ReportItem = Me.TextBox17
        Me.Table1.ColumnGroups.Add(TableGroup)
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup13)
        Me.Table1.ColumnGroups.Add(TableGroup25)
        Me.Table1.ColumnGroups.Add(TableGroup37)
        Me.Table1.ColumnGroups.Add(TableGroup49)
        Me.Table1.ColumnGroups.Add(TableGroup61)
        Me.Table1.ColumnGroups.Add(TableGroup73)
        Me.Table1.ColumnGroups.Add(TableGroup85)
        Me.Table1.ColumnGroups.Add(TableGroup97)
        Me.Table1.ColumnGroups.Add(TableGroup109)
        Me.Table1.ColumnGroups.Add(TableGroup121)
        Me.Table1.ColumnGroups.Add(TableGroup133)
        Me.Table1.ColumnGroups.Add(TableGroup145)
        Me.Table1.ColumnGroups.Add(TableGroup151)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox10, Me.TextBox13, Me.TextBox21, Me.TextBox30, Me.TextBox31, Me.TextBox37, Me.TextBox46, Me.TextBox47, Me.TextBox53, Me.TextBox61, Me.TextBox62, Me.TextBox78, Me.TextBox134, Me.TextBox6, Me.TextBox27, Me.TextBox43, Me.TextBox59, Me.TextBox75, Me.TextBox91, Me.TextBox107, Me.TextBox123, Me.TextBox139, Me.TextBox141, Me.TextBox142, Me.TextBox157, Me.TextBox207, Me.TextBox372, Me.TextBox5, Me.TextBox32, Me.TextBox70, Me.TextBox79, Me.TextBox85, Me.TextBox93, Me.TextBox86, Me.TextBox94, Me.TextBox95, Me.TextBox101, Me.TextBox102, Me.TextBox109, Me.TextBox60, Me.TextBox63, Me.TextBox71, Me.TextBox77, Me.TextBox98, Me.TextBox103, Me.TextBox119, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox143, Me.TextBox156, Me.TextBox206, Me.TextBox203, Me.TextBox20, Me.TextBox33, Me.TextBox49, Me.TextBox65, Me.TextBox81, Me.TextBox97, Me.TextBox113, Me.TextBox129, Me.TextBox145, Me.TextBox161, Me.TextBox209, Me.TextBox210, Me.TextBox16, Me.txtDisc1, Me.TextBox11, Me.TextBox14, Me.txtTituloFI_1, Me.TextBox3, Me.TextBox38, Me.TextBox319, Me.txtTempos1, Me.txtFIFJ1, Me.txtFI1, Me.TextBox69, Me.TextBox57, Me.txtDisc2, Me.TextBox23, Me.TextBox72, Me.txtTituloFI_2, Me.TextBox19, Me.TextBox18, Me.TextBox191, Me.txtTempos2, Me.txtFIFJ2, Me.txtFI2, Me.TextBox199, Me.TextBox92, Me.txtDisc3, Me.TextBox9, Me.TextBox12, Me.txtTituloFI_3, Me.TextBox230, Me.TextBox228, Me.TextBox193, Me.txtTempos3, Me.txtFIFJ3, Me.txtFI3, Me.TextBox26, Me.TextBox120, Me.txtDisc4, Me.TextBox24, Me.TextBox34, Me.txtTituloFI_4, Me.TextBox36, Me.TextBox42, Me.TextBox196, Me.txtTempos4, Me.txtFIFJ4, Me.txtFI4, Me.TextBox201, Me.TextBox151, Me.txtDisc5, Me.TextBox25, Me.TextBox50, Me.txtTituloFI_5, Me.TextBox52, Me.TextBox58, Me.TextBox48, Me.txtTempos5, Me.txtFIFJ5, Me.txtFI5, Me.TextBox205, Me.TextBox163, Me.txtDisc6, Me.TextBox28, Me.TextBox66, Me.txtTituloFI_6, Me.TextBox68, Me.TextBox74, Me.TextBox274, Me.txtTempos6, Me.txtFIFJ6, Me.txtFI6, Me.TextBox281, Me.TextBox64, Me.txtDisc7, Me.TextBox39, Me.TextBox73, Me.txtTituloFI_7, Me.TextBox84, Me.TextBox90, Me.TextBox224, Me.txtTempos7, Me.txtFIFJ7, Me.txtFI7, Me.TextBox80, Me.TextBox237, Me.txtDisc8, Me.TextBox40, Me.TextBox76, Me.txtTituloFI_8, Me.TextBox100, Me.TextBox106, Me.TextBox242, Me.txtTempos8, Me.txtFIFJ8, Me.txtFI8, Me.TextBox96, Me.TextBox240, Me.txtDisc9, Me.TextBox41, Me.TextBox82, Me.txtTituloFI_9, Me.TextBox116, Me.TextBox122, Me.TextBox245, Me.txtTempos9, Me.txtFIFJ9, Me.txtFI9, Me.TextBox112, Me.TextBox241, Me.txtDisc10, Me.TextBox44, Me.TextBox87, Me.txtTituloFI_10, Me.TextBox132, Me.TextBox138, Me.TextBox256, Me.txtTempos10, Me.txtFIFJ10, Me.txtFI10, Me.TextBox128, Me.TextBox260, Me.txtDisc11, Me.TextBox55, Me.TextBox88, Me.txtTituloFI_11, Me.TextBox150, Me.TextBox154, Me.TextBox264, Me.txtTempos11, Me.txtFIFJ11, Me.txtFI11, Me.TextBox144, Me.TextBox267, Me.txtDisc12, Me.TextBox56, Me.TextBox89, Me.txtTituloFI_12, Me.TextBox164, Me.TextBox170, Me.TextBox271, Me.txtTempos12, Me.txtFIFJ12, Me.txtFI12, Me.TextBox160, Me.TextBox291, Me.TextBox1, Me.TextBox243, Me.TextBox54, Me.TextBox278, Me.TextBox22, Me.TextBox146, Me.TextBox17})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.174576252400584E-07R))
        Me.Table1.Name = "Table1"
        TableGroup152.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup152.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup152)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
    End Sub

End Class
