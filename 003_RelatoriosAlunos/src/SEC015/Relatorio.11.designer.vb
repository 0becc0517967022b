Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart16()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        ' 
        ' TextBox305
        ' 
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox305.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox305.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox305.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox305.Style.Color = System.Drawing.Color.Black
        Me.TextBox305.Style.Font.Name = "Arial"
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox305.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.Value = "= Fields.AV5"
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        Me.GroupHeaderSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0594820976257324R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        ' 
        ' Table1
        ' 
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8587499260902405R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 49, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 48, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 47, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox84)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox83)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox85)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox99)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox97)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox96)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox95)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox100)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox102)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox101)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox103)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox104)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox119)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox117)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox116)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox115)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox132)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox128)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox127)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox123)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox121)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox122)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox120)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox105)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox106)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox108)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox107)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox109)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox111)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox112)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox110)
        TableGroup2.ReportItem = Me.TextBox138
        TableGroup3.ReportItem = Me.TextBox139
        TableGroup6.ReportItem = Me.TextBox140
        TableGroup6.Name = "Group6"
        TableGroup4.ReportItem = Me.TextBox146
        TableGroup4.Name = "Group4"
        TableGroup8.ReportItem = Me.TextBox147
        TableGroup8.Name = "Group8"
        TableGroup10.ReportItem = Me.TextBox149
        TableGroup10.Name = "Group11"
        TableGroup13.ReportItem = Me.TextBox150
        TableGroup13.Name = "Group14"
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.ChildGroups.Add(TableGroup4)
        TableGroup5.ChildGroups.Add(TableGroup8)
        TableGroup5.ChildGroups.Add(TableGroup10)
        TableGroup5.ChildGroups.Add(TableGroup13)
        TableGroup5.Name = "Group3"
        TableGroup5.ReportItem = Me.TextBox145
        TableGroup7.ChildGroups.Add(TableGroup5)
        TableGroup7.ReportItem = Me.TextBox144
        TableGroup17.ReportItem = Me.TextBox230
        TableGroup17.Name = "Group5"
        TableGroup20.ReportItem = Me.TextBox234
        TableGroup20.Name = "Group10"
        TableGroup23.ReportItem = Me.TextBox242
        TableGroup23.Name = "Group15"
        TableGroup25.ReportItem = Me.TextBox248
        TableGroup25.Name = "Group18"
        TableGroup30.ReportItem = Me.TextBox252
        TableGroup30.Name = "Group21"
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.ChildGroups.Add(TableGroup20)
        TableGroup16.ChildGroups.Add(TableGroup23)
        TableGroup16.ChildGroups.Add(TableGroup25)
        TableGroup16.ChildGroups.Add(TableGroup30)
        TableGroup16.Name = "Group2"
        TableGroup16.ReportItem = Me.TextBox438
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "Group1"
        TableGroup15.ReportItem = Me.TextBox156
        TableGroup31.ReportItem = Me.TextBox152
        TableGroup31.Name = "Group12"
        TableGroup32.ReportItem = Me.TextBox154
        TableGroup32.Name = "Group17"
        TableGroup33.ReportItem = Me.TextBox158
        TableGroup33.Name = "Group22"
        TableGroup36.ReportItem = Me.TextBox159
        TableGroup36.Name = "Group25"
        TableGroup39.ReportItem = Me.TextBox162
        TableGroup39.Name = "Group28"
        TableGroup28.ChildGroups.Add(TableGroup31)
        TableGroup28.ChildGroups.Add(TableGroup32)
        TableGroup28.ChildGroups.Add(TableGroup33)
        TableGroup28.ChildGroups.Add(TableGroup36)
        TableGroup28.ChildGroups.Add(TableGroup39)
        TableGroup28.Name = "Group9"
        TableGroup28.ReportItem = Me.TextBox163
        TableGroup29.ChildGroups.Add(TableGroup28)
        TableGroup29.Name = "Group7"
        TableGroup29.ReportItem = Me.TextBox168
        TableGroup40.ReportItem = Me.TextBox164
        TableGroup40.Name = "Group19"
        TableGroup41.ReportItem = Me.TextBox166
        TableGroup41.Name = "Group24"
        TableGroup42.ReportItem = Me.TextBox170
        TableGroup42.Name = "Group29"
        TableGroup46.ReportItem = Me.TextBox171
        TableGroup46.Name = "Group32"
        TableGroup47.ReportItem = Me.TextBox174
        TableGroup47.Name = "Group35"
        TableGroup34.ChildGroups.Add(TableGroup40)
        TableGroup34.ChildGroups.Add(TableGroup41)
        TableGroup34.ChildGroups.Add(TableGroup42)
        TableGroup34.ChildGroups.Add(TableGroup46)
        TableGroup34.ChildGroups.Add(TableGroup47)
        TableGroup34.Name = "Group16"
        TableGroup34.ReportItem = Me.TextBox175
        TableGroup35.ChildGroups.Add(TableGroup34)
        TableGroup35.Name = "Group13"
        TableGroup35.ReportItem = Me.TextBox180
        TableGroup50.ReportItem = Me.TextBox176
        TableGroup50.Name = "Group26"
        TableGroup51.ReportItem = Me.TextBox178
        TableGroup51.Name = "Group31"
        TableGroup52.ReportItem = Me.TextBox182
        TableGroup52.Name = "Group36"
        TableGroup53.ReportItem = Me.TextBox186
        TableGroup53.Name = "Group39"
        TableGroup58.ReportItem = Me.TextBox183
        TableGroup58.Name = "Group42"
        TableGroup48.ChildGroups.Add(TableGroup50)
        TableGroup48.ChildGroups.Add(TableGroup51)
        TableGroup48.ChildGroups.Add(TableGroup52)
        TableGroup48.ChildGroups.Add(TableGroup53)
        TableGroup48.ChildGroups.Add(TableGroup58)
        TableGroup48.Name = "Group23"
        TableGroup48.ReportItem = Me.TextBox187
        TableGroup49.ChildGroups.Add(TableGroup48)
        TableGroup49.Name = "Group20"
        TableGroup49.ReportItem = Me.TextBox192
        TableGroup54.ReportItem = Me.TextBox188
        TableGroup54.Name = "Group33"
        TableGroup55.ReportItem = Me.TextBox190
        TableGroup55.Name = "Group38"
        TableGroup56.ReportItem = Me.TextBox194
        TableGroup56.Name = "Group43"
        TableGroup57.ReportItem = Me.TextBox198
        TableGroup57.Name = "Group46"
        TableGroup60.ReportItem = Me.TextBox195
        TableGroup60.Name = "Group49"
        TableGroup44.ChildGroups.Add(TableGroup54)
        TableGroup44.ChildGroups.Add(TableGroup55)
        TableGroup44.ChildGroups.Add(TableGroup56)
        TableGroup44.ChildGroups.Add(TableGroup57)
        TableGroup44.ChildGroups.Add(TableGroup60)
        TableGroup44.Name = "Group30"
        TableGroup44.ReportItem = Me.TextBox199
        TableGroup45.ChildGroups.Add(TableGroup44)
        TableGroup45.Name = "Group27"
        TableGroup45.ReportItem = Me.TextBox204
        TableGroup59.ReportItem = Me.TextBox200
        TableGroup59.Name = "Group40"
        TableGroup61.ReportItem = Me.TextBox202
        TableGroup61.Name = "Group45"
        TableGroup62.ReportItem = Me.TextBox206
        TableGroup62.Name = "Group50"
        TableGroup63.ReportItem = Me.TextBox207
        TableGroup63.Name = "Group53"
        TableGroup64.ReportItem = Me.TextBox210
        TableGroup64.Name = "Group56"
        TableGroup37.ChildGroups.Add(TableGroup59)
        TableGroup37.ChildGroups.Add(TableGroup61)
        TableGroup37.ChildGroups.Add(TableGroup62)
        TableGroup37.ChildGroups.Add(TableGroup63)
        TableGroup37.ChildGroups.Add(TableGroup64)
        TableGroup37.Name = "Group37"
        TableGroup37.ReportItem = Me.TextBox211
        TableGroup38.ChildGroups.Add(TableGroup37)
        TableGroup38.Name = "Group34"
        TableGroup38.ReportItem = Me.TextBox216
        TableGroup78.ReportItem = Me.TextBox212
        TableGroup78.Name = "Group47"
        TableGroup79.ReportItem = Me.TextBox214
        TableGroup79.Name = "Group52"
        TableGroup80.ReportItem = Me.TextBox218
        TableGroup80.Name = "Group57"
        TableGroup81.ReportItem = Me.TextBox219
        TableGroup81.Name = "Group60"
        TableGroup82.ReportItem = Me.TextBox222
        TableGroup82.Name = "Group63"
        TableGroup72.ChildGroups.Add(TableGroup78)
        TableGroup72.ChildGroups.Add(TableGroup79)
        TableGroup72.ChildGroups.Add(TableGroup80)
        TableGroup72.ChildGroups.Add(TableGroup81)
        TableGroup72.ChildGroups.Add(TableGroup82)
        TableGroup72.Name = "Group44"
        TableGroup72.ReportItem = Me.TextBox223
        TableGroup76.ChildGroups.Add(TableGroup72)
        TableGroup76.Name = "Group41"
        TableGroup76.ReportItem = Me.TextBox228
        TableGroup83.ReportItem = Me.TextBox226
        TableGroup83.Name = "Group54"
        TableGroup84.ReportItem = Me.TextBox231
        TableGroup84.Name = "Group59"
        TableGroup18.ReportItem = Me.TextBox236
        TableGroup18.Name = "Group64"
        TableGroup21.ReportItem = Me.TextBox240
        TableGroup21.Name = "Group67"
        TableGroup24.ReportItem = Me.TextBox244
        TableGroup24.Name = "Group70"
        TableGroup19.ChildGroups.Add(TableGroup83)
        TableGroup19.ChildGroups.Add(TableGroup84)
        TableGroup19.ChildGroups.Add(TableGroup18)
        TableGroup19.ChildGroups.Add(TableGroup21)
        TableGroup19.ChildGroups.Add(TableGroup24)
        TableGroup19.Name = "Group51"
        TableGroup19.ReportItem = Me.TextBox224
        TableGroup74.ChildGroups.Add(TableGroup19)
        TableGroup74.Name = "Group48"
        TableGroup74.ReportItem = Me.TextBox238
        TableGroup88.ReportItem = Me.TextBox239
        TableGroup88.Name = "Group55"
        TableGroup89.ReportItem = Me.TextBox250
        TableGroup89.Name = "Group58"
        TableGroup90.ReportItem = Me.TextBox254
        TableGroup90.Name = "Group61"
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup7)
        Me.Table1.ColumnGroups.Add(TableGroup15)
        Me.Table1.ColumnGroups.Add(TableGroup29)
        Me.Table1.ColumnGroups.Add(TableGroup35)
        Me.Table1.ColumnGroups.Add(TableGroup49)
        Me.Table1.ColumnGroups.Add(TableGroup45)
        Me.Table1.ColumnGroups.Add(TableGroup38)
        Me.Table1.ColumnGroups.Add(TableGroup76)
        Me.Table1.ColumnGroups.Add(TableGroup74)
        Me.Table1.ColumnGroups.Add(TableGroup88)
        Me.Table1.ColumnGroups.Add(TableGroup89)
        Me.Table1.ColumnGroups.Add(TableGroup90)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox84, 
            Me.TextBox83, Me.TextBox85, Me.TextBox86, Me.TextBox99, Me.TextBox97, Me.TextBox98, Me.TextBox96, Me.TextBox95, Me.TextBox100, Me.TextBox102, 
            Me.TextBox101, Me.TextBox103, Me.TextBox104, Me.TextBox119, Me.TextBox117, Me.TextBox118, Me.TextBox116, Me.TextBox115, Me.TextBox132, Me.TextBox130, 
            Me.TextBox125, Me.TextBox126, Me.TextBox128, Me.TextBox127, Me.TextBox129, Me.TextBox124, Me.TextBox123, Me.TextBox121, Me.TextBox122, Me.TextBox120, 
            Me.TextBox105, Me.TextBox106, Me.TextBox108, Me.TextBox107, Me.TextBox109, Me.TextBox114, Me.TextBox113, Me.TextBox111, Me.TextBox112, Me.TextBox110, 
            Me.TextBox138, Me.TextBox139, Me.TextBox144, Me.TextBox145, Me.TextBox140, Me.TextBox146, Me.TextBox147, Me.TextBox149, Me.TextBox150, Me.TextBox156, 
            Me.TextBox438, Me.TextBox230, Me.TextBox234, Me.TextBox242, Me.TextBox248, Me.TextBox252, Me.TextBox168, Me.TextBox163, Me.TextBox152, Me.TextBox154, 
            Me.TextBox158, Me.TextBox159, Me.TextBox162, Me.TextBox180, Me.TextBox175, Me.TextBox164, Me.TextBox166, Me.TextBox170, Me.TextBox171, Me.TextBox174, 
            Me.TextBox192, Me.TextBox187, Me.TextBox176, Me.TextBox178, Me.TextBox182, Me.TextBox186, Me.TextBox183, Me.TextBox204, Me.TextBox199, Me.TextBox188, 
            Me.TextBox190, Me.TextBox194, Me.TextBox198, Me.TextBox195, Me.TextBox216, Me.TextBox211, Me.TextBox200, Me.TextBox202, Me.TextBox206, Me.TextBox207, 
            Me.TextBox210, Me.TextBox228, Me.TextBox223, Me.TextBox212, Me.TextBox214, Me.TextBox218, Me.TextBox219, Me.TextBox222, Me.TextBox238, Me.TextBox224, 
            Me.TextBox226, Me.TextBox231, Me.TextBox236, Me.TextBox240, Me.TextBox244, Me.TextBox239, Me.TextBox250, Me.TextBox254})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.059481993317604065R))
        Me.Table1.Name = "Table1"
        TableGroup93.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup93.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(TableGroup93)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.663745880126953R), Telerik.Reporting.Drawing.Unit.Cm(2R))
    End Sub
End Class
End Namespace
