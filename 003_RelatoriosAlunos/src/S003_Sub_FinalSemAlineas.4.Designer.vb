Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalSemAlineas
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart4()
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
        Dim DetailGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
#Region "TABELA"
        ' 
        ' Table4.Body
        ' 
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5999982357025146R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9500013589859009R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox583)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox584)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox585)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox586)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox587)
        Me.Table4.Body.SetCellContent(0, 43, Me.TextBox588)
        Me.Table4.Body.SetCellContent(0, 42, Me.TextBox589)
        Me.Table4.Body.SetCellContent(0, 36, Me.TextBox591)
        Me.Table4.Body.SetCellContent(0, 35, Me.TextBox592)
        Me.Table4.Body.SetCellContent(0, 34, Me.TextBox593)
        Me.Table4.Body.SetCellContent(0, 33, Me.TextBox594)
        Me.Table4.Body.SetCellContent(0, 32, Me.TextBox595)
        Me.Table4.Body.SetCellContent(0, 31, Me.TextBox596)
        Me.Table4.Body.SetCellContent(0, 30, Me.TextBox597)
        Me.Table4.Body.SetCellContent(0, 29, Me.TextBox598)
        Me.Table4.Body.SetCellContent(0, 28, Me.TextBox599)
        Me.Table4.Body.SetCellContent(0, 27, Me.TextBox600)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox601)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox602)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox603)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox604)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox605)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox606)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox607)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox608)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox609)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox610)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox611)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox612)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox613)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox614)
        Me.Table4.Body.SetCellContent(0, 19, Me.TextBox615)
        Me.Table4.Body.SetCellContent(0, 20, Me.TextBox616)
        Me.Table4.Body.SetCellContent(0, 21, Me.TextBox617)
        Me.Table4.Body.SetCellContent(0, 22, Me.TextBox618)
        Me.Table4.Body.SetCellContent(0, 23, Me.TextBox619)
        Me.Table4.Body.SetCellContent(0, 24, Me.TextBox620)
        Me.Table4.Body.SetCellContent(0, 25, Me.TextBox621)
        Me.Table4.Body.SetCellContent(0, 26, Me.TextBox622)
        Me.Table4.Body.SetCellContent(0, 41, Me.TextBox623)
        Me.Table4.Body.SetCellContent(0, 40, Me.TextBox624)
        Me.Table4.Body.SetCellContent(0, 39, Me.TextBox625)
        Me.Table4.Body.SetCellContent(0, 38, Me.TextBox626)
        Me.Table4.Body.SetCellContent(0, 37, Me.TextBox627)
        ' 
        ' Table4
        ' 
        TableGroup1.ReportItem = Me.TextBox628
        TableGroup2.ReportItem = Me.TextBox629
        TableGroup5.Name = "Group6"
        TableGroup5.ReportItem = Me.TextBox630
        TableGroup6.Name = "Group4"
        TableGroup6.ReportItem = Me.TextBox631
        TableGroup7.Name = "Group8"
        TableGroup7.ReportItem = Me.TextBox632
        TableGroup8.Name = "Group11"
        TableGroup8.ReportItem = Me.TextBox633
        TableGroup9.Name = "Group14"
        TableGroup9.ReportItem = Me.TextBox634
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup6)
        TableGroup4.ChildGroups.Add(TableGroup7)
        TableGroup4.ChildGroups.Add(TableGroup8)
        TableGroup4.ChildGroups.Add(TableGroup9)
        TableGroup4.Name = "Group3"
        TableGroup4.ReportItem = Me.TextBox635
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ReportItem = Me.TextBox636
        TableGroup12.Name = "Group5"
        TableGroup12.ReportItem = Me.TextBox637
        TableGroup13.Name = "Group10"
        TableGroup13.ReportItem = Me.TextBox638
        TableGroup14.Name = "Group15"
        TableGroup14.ReportItem = Me.TextBox639
        TableGroup15.Name = "Group18"
        TableGroup15.ReportItem = Me.TextBox640
        TableGroup16.Name = "Group21"
        TableGroup16.ReportItem = Me.TextBox641
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.ChildGroups.Add(TableGroup13)
        TableGroup11.ChildGroups.Add(TableGroup14)
        TableGroup11.ChildGroups.Add(TableGroup15)
        TableGroup11.ChildGroups.Add(TableGroup16)
        TableGroup11.Name = "Group2"
        TableGroup11.ReportItem = Me.TextBox642
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "Group1"
        TableGroup10.ReportItem = Me.TextBox643
        TableGroup19.Name = "Group12"
        TableGroup19.ReportItem = Me.TextBox644
        TableGroup20.Name = "Group17"
        TableGroup20.ReportItem = Me.TextBox645
        TableGroup21.Name = "Group22"
        TableGroup21.ReportItem = Me.TextBox646
        TableGroup22.Name = "Group25"
        TableGroup22.ReportItem = Me.TextBox647
        TableGroup23.Name = "Group28"
        TableGroup23.ReportItem = Me.TextBox648
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.ChildGroups.Add(TableGroup20)
        TableGroup18.ChildGroups.Add(TableGroup21)
        TableGroup18.ChildGroups.Add(TableGroup22)
        TableGroup18.ChildGroups.Add(TableGroup23)
        TableGroup18.Name = "Group9"
        TableGroup18.ReportItem = Me.TextBox649
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Name = "Group7"
        TableGroup17.ReportItem = Me.TextBox650
        TableGroup26.Name = "Group19"
        TableGroup26.ReportItem = Me.TextBox651
        TableGroup27.Name = "Group24"
        TableGroup27.ReportItem = Me.TextBox652
        TableGroup28.Name = "Group29"
        TableGroup28.ReportItem = Me.TextBox653
        TableGroup29.Name = "Group32"
        TableGroup29.ReportItem = Me.TextBox654
        TableGroup30.Name = "Group35"
        TableGroup30.ReportItem = Me.TextBox655
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup25.ChildGroups.Add(TableGroup27)
        TableGroup25.ChildGroups.Add(TableGroup28)
        TableGroup25.ChildGroups.Add(TableGroup29)
        TableGroup25.ChildGroups.Add(TableGroup30)
        TableGroup25.Name = "Group16"
        TableGroup25.ReportItem = Me.TextBox656
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "Group13"
        TableGroup24.ReportItem = Me.TextBox657
        TableGroup33.Name = "Group26"
        TableGroup33.ReportItem = Me.TextBox658
        TableGroup34.Name = "Group31"
        TableGroup34.ReportItem = Me.TextBox659
        TableGroup35.Name = "Group36"
        TableGroup35.ReportItem = Me.TextBox660
        TableGroup36.Name = "Group39"
        TableGroup36.ReportItem = Me.TextBox661
        TableGroup37.Name = "Group42"
        TableGroup37.ReportItem = Me.TextBox662
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.ChildGroups.Add(TableGroup34)
        TableGroup32.ChildGroups.Add(TableGroup35)
        TableGroup32.ChildGroups.Add(TableGroup36)
        TableGroup32.ChildGroups.Add(TableGroup37)
        TableGroup32.Name = "Group23"
        TableGroup32.ReportItem = Me.TextBox663
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.Name = "Group20"
        TableGroup31.ReportItem = Me.TextBox664
        TableGroup40.Name = "Group33"
        TableGroup40.ReportItem = Me.TextBox665
        TableGroup41.Name = "Group38"
        TableGroup41.ReportItem = Me.TextBox666
        TableGroup42.Name = "Group43"
        TableGroup42.ReportItem = Me.TextBox667
        TableGroup43.Name = "Group46"
        TableGroup43.ReportItem = Me.TextBox668
        TableGroup44.Name = "Group49"
        TableGroup44.ReportItem = Me.TextBox669
        TableGroup39.ChildGroups.Add(TableGroup40)
        TableGroup39.ChildGroups.Add(TableGroup41)
        TableGroup39.ChildGroups.Add(TableGroup42)
        TableGroup39.ChildGroups.Add(TableGroup43)
        TableGroup39.ChildGroups.Add(TableGroup44)
        TableGroup39.Name = "Group30"
        TableGroup39.ReportItem = Me.TextBox670
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.Name = "Group27"
        TableGroup38.ReportItem = Me.TextBox671
        TableGroup47.Name = "Group40"
        TableGroup47.ReportItem = Me.TextBox672
        TableGroup48.Name = "Group45"
        TableGroup48.ReportItem = Me.TextBox673
        TableGroup49.Name = "Group50"
        TableGroup49.ReportItem = Me.TextBox674
        TableGroup50.Name = "Group53"
        TableGroup50.ReportItem = Me.TextBox675
        TableGroup51.Name = "Group56"
        TableGroup51.ReportItem = Me.TextBox676
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup46.ChildGroups.Add(TableGroup48)
        TableGroup46.ChildGroups.Add(TableGroup49)
        TableGroup46.ChildGroups.Add(TableGroup50)
        TableGroup46.ChildGroups.Add(TableGroup51)
        TableGroup46.Name = "Group37"
        TableGroup46.ReportItem = Me.TextBox677
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup45.Name = "Group34"
        TableGroup45.ReportItem = Me.TextBox678
        TableGroup54.Name = "group33"
        TableGroup54.ReportItem = Me.TextBox679
        TableGroup55.Name = "group37"
        TableGroup55.ReportItem = Me.TextBox680
        TableGroup56.Name = "group43"
        TableGroup56.ReportItem = Me.TextBox681
        TableGroup57.Name = "group50"
        TableGroup57.ReportItem = Me.TextBox682
        TableGroup58.Name = "group54"
        TableGroup58.ReportItem = Me.TextBox683
        TableGroup53.ChildGroups.Add(TableGroup54)
        TableGroup53.ChildGroups.Add(TableGroup55)
        TableGroup53.ChildGroups.Add(TableGroup56)
        TableGroup53.ChildGroups.Add(TableGroup57)
        TableGroup53.ChildGroups.Add(TableGroup58)
        TableGroup53.Name = "group27"
        TableGroup53.ReportItem = Me.TextBox684
        TableGroup52.ChildGroups.Add(TableGroup53)
        TableGroup52.Name = "group25"
        TableGroup52.ReportItem = Me.TextBox685
        TableGroup59.Name = "Group58"
        TableGroup59.ReportItem = Me.TextBox687
        TableGroup60.Name = "Group61"
        TableGroup60.ReportItem = Me.TextBox688
        Me.Table4.ColumnGroups.Add(TableGroup1)
        Me.Table4.ColumnGroups.Add(TableGroup2)
        Me.Table4.ColumnGroups.Add(TableGroup3)
        Me.Table4.ColumnGroups.Add(TableGroup10)
        Me.Table4.ColumnGroups.Add(TableGroup17)
        Me.Table4.ColumnGroups.Add(TableGroup24)
        Me.Table4.ColumnGroups.Add(TableGroup31)
        Me.Table4.ColumnGroups.Add(TableGroup38)
        Me.Table4.ColumnGroups.Add(TableGroup45)
        Me.Table4.ColumnGroups.Add(TableGroup52)
        Me.Table4.ColumnGroups.Add(TableGroup59)
        Me.Table4.ColumnGroups.Add(TableGroup60)
        Me.Table4.ColumnHeadersPrintOnEveryPage = True
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox583, Me.TextBox584, Me.TextBox585, Me.TextBox586, Me.TextBox587, Me.TextBox588, Me.TextBox589, Me.TextBox591, Me.TextBox592, Me.TextBox593, Me.TextBox594, Me.TextBox595, Me.TextBox596, Me.TextBox597, Me.TextBox598, Me.TextBox599, Me.TextBox600, Me.TextBox601, Me.TextBox602, Me.TextBox603, Me.TextBox604, Me.TextBox605, Me.TextBox606, Me.TextBox607, Me.TextBox608, Me.TextBox609, Me.TextBox610, Me.TextBox611, Me.TextBox612, Me.TextBox613, Me.TextBox614, Me.TextBox615, Me.TextBox616, Me.TextBox617, Me.TextBox618, Me.TextBox619, Me.TextBox620, Me.TextBox621, Me.TextBox622, Me.TextBox623, Me.TextBox624, Me.TextBox625, Me.TextBox626, Me.TextBox627, Me.TextBox628, Me.TextBox629, Me.TextBox636, Me.TextBox635, Me.TextBox630, Me.TextBox631, Me.TextBox632, Me.TextBox633, Me.TextBox634, Me.TextBox643, Me.TextBox642, Me.TextBox637, Me.TextBox638, Me.TextBox639, Me.TextBox640, Me.TextBox641, Me.TextBox650, Me.TextBox649, Me.TextBox644, Me.TextBox645, Me.TextBox646, Me.TextBox647, Me.TextBox648, Me.TextBox657, Me.TextBox656, Me.TextBox651, Me.TextBox652, Me.TextBox653, Me.TextBox654, Me.TextBox655, Me.TextBox664, Me.TextBox663, Me.TextBox658, Me.TextBox659, Me.TextBox660, Me.TextBox661, Me.TextBox662, Me.TextBox671, Me.TextBox670, Me.TextBox665, Me.TextBox666, Me.TextBox667, Me.TextBox668, Me.TextBox669, Me.TextBox678, Me.TextBox677, Me.TextBox672, Me.TextBox673, Me.TextBox674, Me.TextBox675, Me.TextBox676, Me.TextBox685, Me.TextBox684, Me.TextBox679, Me.TextBox680, Me.TextBox681, Me.TextBox682, Me.TextBox683, Me.TextBox687, Me.TextBox688})
        Me.Table4.KeepTogether = False
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00019863128545694053R))
        Me.Table4.Name = "Table4"
        DetailGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailGroup.Name = "DetailGroup"
        Me.Table4.RowGroups.Add(DetailGroup)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.65583038330078R), Telerik.Reporting.Drawing.Unit.Cm(1.5399999618530273R))
#End Region
    End Sub
End Class
End Namespace
