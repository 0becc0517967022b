Partial Class P44
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7599994540214539R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600005865097046R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600005865097046R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600008249282837R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600008249282837R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600008249282837R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600008249282837R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600008249282837R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600008249282837R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7600005865097046R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox76)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox139)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox142)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox145)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox148)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox151)
        Me.Table4.Body.SetCellContent(0, 19, Me.TextBox154)
        Me.Table4.Body.SetCellContent(0, 22, Me.TextBox157)
        Me.Table4.Body.SetCellContent(0, 25, Me.TextBox160)
        Me.Table4.Body.SetCellContent(0, 28, Me.TextBox163)
        Me.Table4.Body.SetCellContent(0, 31, Me.TextBox166)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox79)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox140)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox143)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox146)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox149)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox152)
        Me.Table4.Body.SetCellContent(0, 20, Me.TextBox155)
        Me.Table4.Body.SetCellContent(0, 23, Me.TextBox158)
        Me.Table4.Body.SetCellContent(0, 26, Me.TextBox161)
        Me.Table4.Body.SetCellContent(0, 29, Me.TextBox164)
        Me.Table4.Body.SetCellContent(0, 32, Me.TextBox167)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox82)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox141)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox144)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox147)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox150)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox153)
        Me.Table4.Body.SetCellContent(0, 21, Me.TextBox156)
        Me.Table4.Body.SetCellContent(0, 24, Me.TextBox159)
        Me.Table4.Body.SetCellContent(0, 27, Me.TextBox162)
        Me.Table4.Body.SetCellContent(0, 30, Me.TextBox165)
        Me.Table4.Body.SetCellContent(0, 33, Me.TextBox168)
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox137)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox172
        tableGroup3.Name = "group2"
        tableGroup3.ReportItem = Me.TextBox73
        tableGroup4.Name = "group3"
        tableGroup4.ReportItem = Me.TextBox78
        tableGroup5.Name = "group4"
        tableGroup5.ReportItem = Me.TextBox81
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.ChildGroups.Add(tableGroup4)
        tableGroup2.ChildGroups.Add(tableGroup5)
        tableGroup2.Name = "tableGroup1"
        tableGroup2.ReportItem = Me.txtDisc12
        tableGroup7.Name = "group5"
        tableGroup7.ReportItem = Me.TextBox173
        tableGroup8.Name = "group7"
        tableGroup8.ReportItem = Me.TextBox174
        tableGroup9.Name = "group9"
        tableGroup9.ReportItem = Me.TextBox175
        tableGroup6.ChildGroups.Add(tableGroup7)
        tableGroup6.ChildGroups.Add(tableGroup8)
        tableGroup6.ChildGroups.Add(tableGroup9)
        tableGroup6.Name = "group1"
        tableGroup6.ReportItem = Me.txtDisc13
        tableGroup11.Name = "group8"
        tableGroup11.ReportItem = Me.TextBox177
        tableGroup12.Name = "group11"
        tableGroup12.ReportItem = Me.TextBox178
        tableGroup13.Name = "group13"
        tableGroup13.ReportItem = Me.TextBox179
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.ChildGroups.Add(tableGroup12)
        tableGroup10.ChildGroups.Add(tableGroup13)
        tableGroup10.Name = "group6"
        tableGroup10.ReportItem = Me.txtDisc14
        tableGroup15.Name = "group12"
        tableGroup15.ReportItem = Me.TextBox180
        tableGroup16.Name = "group15"
        tableGroup16.ReportItem = Me.TextBox182
        tableGroup17.Name = "group17"
        tableGroup17.ReportItem = Me.TextBox183
        tableGroup14.ChildGroups.Add(tableGroup15)
        tableGroup14.ChildGroups.Add(tableGroup16)
        tableGroup14.ChildGroups.Add(tableGroup17)
        tableGroup14.Name = "group10"
        tableGroup14.ReportItem = Me.txtDisc15
        tableGroup19.Name = "group16"
        tableGroup19.ReportItem = Me.TextBox181
        tableGroup20.Name = "group19"
        tableGroup20.ReportItem = Me.TextBox186
        tableGroup21.Name = "group21"
        tableGroup21.ReportItem = Me.TextBox187
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.ChildGroups.Add(tableGroup20)
        tableGroup18.ChildGroups.Add(tableGroup21)
        tableGroup18.Name = "group14"
        tableGroup18.ReportItem = Me.txtDisc16
        tableGroup23.Name = "group20"
        tableGroup23.ReportItem = Me.TextBox184
        tableGroup24.Name = "group23"
        tableGroup24.ReportItem = Me.TextBox190
        tableGroup25.Name = "group25"
        tableGroup25.ReportItem = Me.TextBox191
        tableGroup22.ChildGroups.Add(tableGroup23)
        tableGroup22.ChildGroups.Add(tableGroup24)
        tableGroup22.ChildGroups.Add(tableGroup25)
        tableGroup22.Name = "group18"
        tableGroup22.ReportItem = Me.txtDisc17
        tableGroup27.Name = "group24"
        tableGroup27.ReportItem = Me.TextBox185
        tableGroup28.Name = "group27"
        tableGroup28.ReportItem = Me.TextBox194
        tableGroup29.Name = "group29"
        tableGroup29.ReportItem = Me.TextBox195
        tableGroup26.ChildGroups.Add(tableGroup27)
        tableGroup26.ChildGroups.Add(tableGroup28)
        tableGroup26.ChildGroups.Add(tableGroup29)
        tableGroup26.Name = "group22"
        tableGroup26.ReportItem = Me.txtDisc18
        tableGroup31.Name = "group28"
        tableGroup31.ReportItem = Me.TextBox188
        tableGroup32.Name = "group31"
        tableGroup32.ReportItem = Me.TextBox197
        tableGroup33.Name = "group33"
        tableGroup33.ReportItem = Me.TextBox199
        tableGroup30.ChildGroups.Add(tableGroup31)
        tableGroup30.ChildGroups.Add(tableGroup32)
        tableGroup30.ChildGroups.Add(tableGroup33)
        tableGroup30.Name = "group26"
        tableGroup30.ReportItem = Me.txtDisc19
        tableGroup35.Name = "group32"
        tableGroup35.ReportItem = Me.TextBox189
        tableGroup36.Name = "group35"
        tableGroup36.ReportItem = Me.TextBox198
        tableGroup37.Name = "group37"
        tableGroup37.ReportItem = Me.TextBox203
        tableGroup34.ChildGroups.Add(tableGroup35)
        tableGroup34.ChildGroups.Add(tableGroup36)
        tableGroup34.ChildGroups.Add(tableGroup37)
        tableGroup34.Name = "group30"
        tableGroup34.ReportItem = Me.txtDisc20
        tableGroup39.Name = "group36"
        tableGroup39.ReportItem = Me.TextBox192
        tableGroup40.Name = "group39"
        tableGroup40.ReportItem = Me.TextBox200
        tableGroup41.Name = "group41"
        tableGroup41.ReportItem = Me.TextBox204
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.ChildGroups.Add(tableGroup40)
        tableGroup38.ChildGroups.Add(tableGroup41)
        tableGroup38.Name = "group34"
        tableGroup38.ReportItem = Me.txtDisc21
        tableGroup43.Name = "group40"
        tableGroup43.ReportItem = Me.TextBox193
        tableGroup44.Name = "group43"
        tableGroup44.ReportItem = Me.TextBox201
        tableGroup45.Name = "group45"
        tableGroup45.ReportItem = Me.TextBox205
        tableGroup42.ChildGroups.Add(tableGroup43)
        tableGroup42.ChildGroups.Add(tableGroup44)
        tableGroup42.ChildGroups.Add(tableGroup45)
        tableGroup42.Name = "group38"
        tableGroup42.ReportItem = Me.txtDisc22
        Me.Table4.ColumnGroups.Add(tableGroup1)
        Me.Table4.ColumnGroups.Add(tableGroup2)
        Me.Table4.ColumnGroups.Add(tableGroup6)
        Me.Table4.ColumnGroups.Add(tableGroup10)
        Me.Table4.ColumnGroups.Add(tableGroup14)
        Me.Table4.ColumnGroups.Add(tableGroup18)
        Me.Table4.ColumnGroups.Add(tableGroup22)
        Me.Table4.ColumnGroups.Add(tableGroup26)
        Me.Table4.ColumnGroups.Add(tableGroup30)
        Me.Table4.ColumnGroups.Add(tableGroup34)
        Me.Table4.ColumnGroups.Add(tableGroup38)
        Me.Table4.ColumnGroups.Add(tableGroup42)
        Me.Table4.ColumnHeadersPrintOnEveryPage = True
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox76, Me.TextBox139, Me.TextBox142, Me.TextBox145, Me.TextBox148, Me.TextBox151, Me.TextBox154, Me.TextBox157, Me.TextBox160, Me.TextBox163, Me.TextBox166, Me.TextBox79, Me.TextBox140, Me.TextBox143, Me.TextBox146, Me.TextBox149, Me.TextBox152, Me.TextBox155, Me.TextBox158, Me.TextBox161, Me.TextBox164, Me.TextBox167, Me.TextBox82, Me.TextBox141, Me.TextBox144, Me.TextBox147, Me.TextBox150, Me.TextBox153, Me.TextBox156, Me.TextBox159, Me.TextBox162, Me.TextBox165, Me.TextBox168, Me.TextBox137, Me.TextBox172, Me.txtDisc12, Me.TextBox73, Me.TextBox78, Me.TextBox81, Me.txtDisc13, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.txtDisc14, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.txtDisc15, Me.TextBox180, Me.TextBox182, Me.TextBox183, Me.txtDisc16, Me.TextBox181, Me.TextBox186, Me.TextBox187, Me.txtDisc17, Me.TextBox184, Me.TextBox190, Me.TextBox191, Me.txtDisc18, Me.TextBox185, Me.TextBox194, Me.TextBox195, Me.txtDisc19, Me.TextBox188, Me.TextBox197, Me.TextBox199, Me.txtDisc20, Me.TextBox189, Me.TextBox198, Me.TextBox203, Me.txtDisc21, Me.TextBox192, Me.TextBox200, Me.TextBox204, Me.txtDisc22, Me.TextBox193, Me.TextBox201, Me.TextBox205})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table4.Name = "Table4"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(detailTableGroup)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.67999839782715R), Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R))
    End Sub
End Class
