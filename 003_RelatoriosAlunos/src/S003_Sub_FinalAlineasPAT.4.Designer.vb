Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalAlineasPat
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - do not change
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
        Dim TableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.Value = "= Fields.Disc7"
        Me.grpHeaderFinalAlineasPAT.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5401002168655396R)
        Me.grpHeaderFinalAlineasPAT.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TableS015})
        Me.grpHeaderFinalAlineasPAT.KeepTogether = False
        Me.grpHeaderFinalAlineasPAT.Name = "grpHeaderFinalAlineasPAT"
        Me.grpHeaderFinalAlineasPAT.Style.Visible = True
        Me.TableS015.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDados"))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9500049352645874R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.9941511154174805R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999961853027344R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999961853027344R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.45000019669532776R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999961853027344R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000033617019653R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000033617019653R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000033617019653R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000033617019653R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000033617019653R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000033617019653R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6499983072280884R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R)))
        Me.TableS015.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9499991536140442R)))
        Me.TableS015.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3400000333786011R)))
        Me.TableS015.Body.SetCellContent(0, 0, Me.TextBox128)
        Me.TableS015.Body.SetCellContent(0, 1, Me.TextBox26)
        Me.TableS015.Body.SetCellContent(0, 2, Me.TextBox27)
        Me.TableS015.Body.SetCellContent(0, 3, Me.TextBox131)
        Me.TableS015.Body.SetCellContent(0, 4, Me.TextBox28)
        Me.TableS015.Body.SetCellContent(0, 46, Me.TextBox64)
        Me.TableS015.Body.SetCellContent(0, 45, Me.TextBox65)
        Me.TableS015.Body.SetCellContent(0, 44, Me.TextBox66)
        Me.TableS015.Body.SetCellContent(0, 42, Me.TextBox146)
        Me.TableS015.Body.SetCellContent(0, 41, Me.TextBox147)
        Me.TableS015.Body.SetCellContent(0, 40, Me.TextBox148)
        Me.TableS015.Body.SetCellContent(0, 39, Me.TextBox149)
        Me.TableS015.Body.SetCellContent(0, 38, Me.TextBox67)
        Me.TableS015.Body.SetCellContent(0, 36, Me.TextBox68)
        Me.TableS015.Body.SetCellContent(0, 35, Me.TextBox69)
        Me.TableS015.Body.SetCellContent(0, 34, Me.TextBox70)
        Me.TableS015.Body.SetCellContent(0, 33, Me.TextBox71)
        Me.TableS015.Body.SetCellContent(0, 32, Me.TextBox155)
        Me.TableS015.Body.SetCellContent(0, 5, Me.TextBox72)
        Me.TableS015.Body.SetCellContent(0, 6, Me.TextBox157)
        Me.TableS015.Body.SetCellContent(0, 8, Me.TextBox73)
        Me.TableS015.Body.SetCellContent(0, 9, Me.TextBox159)
        Me.TableS015.Body.SetCellContent(0, 10, Me.TextBox160)
        Me.TableS015.Body.SetCellContent(0, 11, Me.TextBox161)
        Me.TableS015.Body.SetCellContent(0, 12, Me.TextBox162)
        Me.TableS015.Body.SetCellContent(0, 14, Me.TextBox74)
        Me.TableS015.Body.SetCellContent(0, 15, Me.TextBox164)
        Me.TableS015.Body.SetCellContent(0, 16, Me.TextBox165)
        Me.TableS015.Body.SetCellContent(0, 17, Me.TextBox75)
        Me.TableS015.Body.SetCellContent(0, 18, Me.TextBox76)
        Me.TableS015.Body.SetCellContent(0, 20, Me.TextBox77)
        Me.TableS015.Body.SetCellContent(0, 21, Me.TextBox84)
        Me.TableS015.Body.SetCellContent(0, 22, Me.TextBox85)
        Me.TableS015.Body.SetCellContent(0, 23, Me.TextBox86)
        Me.TableS015.Body.SetCellContent(0, 24, Me.TextBox172)
        Me.TableS015.Body.SetCellContent(0, 26, Me.TextBox87)
        Me.TableS015.Body.SetCellContent(0, 27, Me.TextBox174)
        Me.TableS015.Body.SetCellContent(0, 28, Me.TextBox175)
        Me.TableS015.Body.SetCellContent(0, 29, Me.TextBox88)
        Me.TableS015.Body.SetCellContent(0, 30, Me.TextBox177)
        Me.TableS015.Body.SetCellContent(0, 7, Me.TextBox89)
        Me.TableS015.Body.SetCellContent(0, 13, Me.TextBox90)
        Me.TableS015.Body.SetCellContent(0, 19, Me.TextBox111)
        Me.TableS015.Body.SetCellContent(0, 25, Me.TextBox112)
        Me.TableS015.Body.SetCellContent(0, 31, Me.TextBox91)
        Me.TableS015.Body.SetCellContent(0, 37, Me.TextBox92)
        Me.TableS015.Body.SetCellContent(0, 43, Me.TextBox93)
        TableGroup1.ReportItem = Me.TextBox178
        TableGroup2.ReportItem = Me.TextBox179
        TableGroup5.Name = "Group6"
        TableGroup5.ReportItem = Me.TextBox180
        TableGroup6.Name = "Group4"
        TableGroup6.ReportItem = Me.TextBox181
        TableGroup7.Name = "Group8"
        TableGroup7.ReportItem = Me.TextBox182
        TableGroup8.Name = "Group11"
        TableGroup8.ReportItem = Me.TextBox183
        TableGroup9.Name = "Group14"
        TableGroup9.ReportItem = Me.TextBox184
        TableGroup10.Name = "Group47"
        TableGroup10.ReportItem = Me.TextBox94
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.ChildGroups.Add(TableGroup6)
        TableGroup4.ChildGroups.Add(TableGroup7)
        TableGroup4.ChildGroups.Add(TableGroup8)
        TableGroup4.ChildGroups.Add(TableGroup9)
        TableGroup4.ChildGroups.Add(TableGroup10)
        TableGroup4.Name = "Group3"
        TableGroup4.ReportItem = Me.TextBox185
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ReportItem = Me.TextBox186
        TableGroup13.Name = "Group5"
        TableGroup13.ReportItem = Me.TextBox230
        TableGroup14.Name = "Group10"
        TableGroup14.ReportItem = Me.TextBox234
        TableGroup15.Name = "Group15"
        TableGroup15.ReportItem = Me.TextBox242
        TableGroup16.Name = "Group18"
        TableGroup16.ReportItem = Me.TextBox248
        TableGroup17.Name = "Group21"
        TableGroup17.ReportItem = Me.TextBox252
        TableGroup18.Name = "Group48"
        TableGroup18.ReportItem = Me.TextBox95
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.ChildGroups.Add(TableGroup14)
        TableGroup12.ChildGroups.Add(TableGroup15)
        TableGroup12.ChildGroups.Add(TableGroup16)
        TableGroup12.ChildGroups.Add(TableGroup17)
        TableGroup12.ChildGroups.Add(TableGroup18)
        TableGroup12.Name = "Group2"
        TableGroup12.ReportItem = Me.TextBox438
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "Group1"
        TableGroup11.ReportItem = Me.TextBox187
        TableGroup21.Name = "Group12"
        TableGroup21.ReportItem = Me.TextBox188
        TableGroup22.Name = "Group17"
        TableGroup22.ReportItem = Me.TextBox189
        TableGroup23.Name = "Group22"
        TableGroup23.ReportItem = Me.TextBox190
        TableGroup24.Name = "Group25"
        TableGroup24.ReportItem = Me.TextBox191
        TableGroup25.Name = "Group28"
        TableGroup25.ReportItem = Me.TextBox192
        TableGroup26.Name = "Group51"
        TableGroup26.ReportItem = Me.TextBox96
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.ChildGroups.Add(TableGroup22)
        TableGroup20.ChildGroups.Add(TableGroup23)
        TableGroup20.ChildGroups.Add(TableGroup24)
        TableGroup20.ChildGroups.Add(TableGroup25)
        TableGroup20.ChildGroups.Add(TableGroup26)
        TableGroup20.Name = "Group9"
        TableGroup20.ReportItem = Me.TextBox193
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "Group7"
        TableGroup19.ReportItem = Me.TextBox194
        TableGroup29.Name = "Group19"
        TableGroup29.ReportItem = Me.TextBox195
        TableGroup30.Name = "Group24"
        TableGroup30.ReportItem = Me.TextBox196
        TableGroup31.Name = "Group29"
        TableGroup31.ReportItem = Me.TextBox197
        TableGroup32.Name = "Group32"
        TableGroup32.ReportItem = Me.TextBox198
        TableGroup33.Name = "Group35"
        TableGroup33.ReportItem = Me.TextBox199
        TableGroup34.Name = "Group52"
        TableGroup34.ReportItem = Me.TextBox97
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup28.ChildGroups.Add(TableGroup30)
        TableGroup28.ChildGroups.Add(TableGroup31)
        TableGroup28.ChildGroups.Add(TableGroup32)
        TableGroup28.ChildGroups.Add(TableGroup33)
        TableGroup28.ChildGroups.Add(TableGroup34)
        TableGroup28.Name = "Group16"
        TableGroup28.ReportItem = Me.TextBox200
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "Group13"
        TableGroup27.ReportItem = Me.TextBox201
        TableGroup37.Name = "Group26"
        TableGroup37.ReportItem = Me.TextBox202
        TableGroup38.Name = "Group31"
        TableGroup38.ReportItem = Me.TextBox203
        TableGroup39.Name = "Group36"
        TableGroup39.ReportItem = Me.TextBox204
        TableGroup40.Name = "Group39"
        TableGroup40.ReportItem = Me.TextBox205
        TableGroup41.Name = "Group42"
        TableGroup41.ReportItem = Me.TextBox206
        TableGroup42.Name = "Group54"
        TableGroup42.ReportItem = Me.TextBox98
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.ChildGroups.Add(TableGroup38)
        TableGroup36.ChildGroups.Add(TableGroup39)
        TableGroup36.ChildGroups.Add(TableGroup40)
        TableGroup36.ChildGroups.Add(TableGroup41)
        TableGroup36.ChildGroups.Add(TableGroup42)
        TableGroup36.Name = "Group23"
        TableGroup36.ReportItem = Me.TextBox207
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup35.Name = "Group20"
        TableGroup35.ReportItem = Me.TextBox208
        TableGroup45.Name = "Group33"
        TableGroup45.ReportItem = Me.TextBox209
        TableGroup46.Name = "Group38"
        TableGroup46.ReportItem = Me.TextBox210
        TableGroup47.Name = "Group43"
        TableGroup47.ReportItem = Me.TextBox211
        TableGroup48.Name = "Group46"
        TableGroup48.ReportItem = Me.TextBox212
        TableGroup49.Name = "Group49"
        TableGroup49.ReportItem = Me.TextBox213
        TableGroup50.Name = "Group57"
        TableGroup50.ReportItem = Me.TextBox100
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup44.ChildGroups.Add(TableGroup46)
        TableGroup44.ChildGroups.Add(TableGroup47)
        TableGroup44.ChildGroups.Add(TableGroup48)
        TableGroup44.ChildGroups.Add(TableGroup49)
        TableGroup44.ChildGroups.Add(TableGroup50)
        TableGroup44.Name = "Group30"
        TableGroup44.ReportItem = Me.TextBox214
        TableGroup43.ChildGroups.Add(TableGroup44)
        TableGroup43.Name = "Group27"
        TableGroup43.ReportItem = Me.TextBox215
        TableGroup53.Name = "Group40"
        TableGroup53.ReportItem = Me.TextBox216
        TableGroup54.Name = "Group45"
        TableGroup54.ReportItem = Me.TextBox217
        TableGroup55.Name = "Group50"
        TableGroup55.ReportItem = Me.TextBox218
        TableGroup56.Name = "Group53"
        TableGroup56.ReportItem = Me.TextBox219
        TableGroup57.Name = "Group56"
        TableGroup57.ReportItem = Me.TextBox220
        TableGroup58.Name = "Group59"
        TableGroup58.ReportItem = Me.TextBox223
        TableGroup52.ChildGroups.Add(TableGroup53)
        TableGroup52.ChildGroups.Add(TableGroup54)
        TableGroup52.ChildGroups.Add(TableGroup55)
        TableGroup52.ChildGroups.Add(TableGroup56)
        TableGroup52.ChildGroups.Add(TableGroup57)
        TableGroup52.ChildGroups.Add(TableGroup58)
        TableGroup52.Name = "Group37"
        TableGroup52.ReportItem = Me.TextBox221
        TableGroup51.ChildGroups.Add(TableGroup52)
        TableGroup51.Name = "Group34"
        TableGroup51.ReportItem = Me.TextBox222
        TableGroup59.Name = "colGroupPAT"
        TableGroup59.ReportItem = Me.TextBox239
        TableGroup60.Name = "Group58"
        TableGroup60.ReportItem = Me.TextBox250
        TableGroup61.Name = "Group61"
        TableGroup61.ReportItem = Me.TextBox254
        Me.TableS015.ColumnGroups.Add(TableGroup1)
        Me.TableS015.ColumnGroups.Add(TableGroup2)
        Me.TableS015.ColumnGroups.Add(TableGroup3)
        Me.TableS015.ColumnGroups.Add(TableGroup11)
        Me.TableS015.ColumnGroups.Add(TableGroup19)
        Me.TableS015.ColumnGroups.Add(TableGroup27)
        Me.TableS015.ColumnGroups.Add(TableGroup35)
        Me.TableS015.ColumnGroups.Add(TableGroup43)
        Me.TableS015.ColumnGroups.Add(TableGroup51)
        Me.TableS015.ColumnGroups.Add(TableGroup59)
        Me.TableS015.ColumnGroups.Add(TableGroup60)
        Me.TableS015.ColumnGroups.Add(TableGroup61)
        Me.TableS015.ColumnHeadersPrintOnEveryPage = True
        Me.TableS015.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox128, Me.TextBox26, Me.TextBox27, Me.TextBox131, Me.TextBox28, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox155, Me.TextBox72, Me.TextBox157, Me.TextBox73, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox74, Me.TextBox164, Me.TextBox165, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox172, Me.TextBox87, Me.TextBox174, Me.TextBox175, Me.TextBox88, Me.TextBox177, Me.TextBox89, Me.TextBox90, Me.TextBox111, Me.TextBox112, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox178, Me.TextBox179, Me.TextBox186, Me.TextBox185, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox94, Me.TextBox187, Me.TextBox438, Me.TextBox230, Me.TextBox234, Me.TextBox242, Me.TextBox248, Me.TextBox252, Me.TextBox95, Me.TextBox194, Me.TextBox193, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox96, Me.TextBox201, Me.TextBox200, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox97, Me.TextBox208, Me.TextBox207, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox98, Me.TextBox215, Me.TextBox214, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox100, Me.TextBox222, Me.TextBox221, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox223, Me.TextBox239, Me.TextBox250, Me.TextBox254})
        Me.TableS015.KeepTogether = False
        Me.TableS015.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02625001221895218R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TableS015.Name = "TableS015"
        TableGroup62.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup62.Name = "DetailGroup"
        Me.TableS015.RowGroups.Add(TableGroup62)
        Me.TableS015.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.61414909362793R), Telerik.Reporting.Drawing.Unit.Cm(1.540000081062317R))
    End Sub

End Class
End Namespace
