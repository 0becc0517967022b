Namespace Relatorios.Alunos
    Partial Class Subreport_EB030
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart8()
            Dim tblDisciplinas1a17_Title_Group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tblDisciplinas1a17_Title_Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tblDisciplinas1a17_Title_Group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim Group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tblDisciplinas1a17_Detail_Group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tblDisciplinas1a17_Item_Collection() As Telerik.Reporting.ReportItemBase
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.823883056640625R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.192155838012695R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000476837158R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000476837158R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000003337860107R)))
            Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.84444522857666R)))
            Me.tblDisciplinas1a17.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 2, TextBox5)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 10, Me.txtRowDisc8)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 11, Me.txtRowDisc9)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 12, Me.txtRowDisc10)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 13, Me.txtRowDisc11)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 14, Me.txtRowDisc12)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 15, Me.txtRowDisc13)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 20, Me.TextBox13)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 22, Me.TextBox14)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 0, Me.TextBox15)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 1, Me.TextBox16)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 21, Me.TextBox17)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 16, Me.txtRowDisc14)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 17, Me.txtRowDisc15)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 18, Me.txtRowDisc16)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 19, Me.txtRowDisc17)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 3, Me.txtRowDisc1)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 4, Me.txtRowDisc2)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 5, Me.txtRowDisc3)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 6, Me.txtRowDisc4)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 7, Me.txtRowDisc5)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 8, Me.txtRowDisc6)
            Me.tblDisciplinas1a17.Body.SetCellContent(0, 9, Me.txtRowDisc7)
            tblDisciplinas1a17_Title_Group.ReportItem = Me.TextBox34
            tblDisciplinas1a17_Title_Group1.ReportItem = Me.TextBox35
            tblDisciplinas1a17_Title_Group2.ReportItem = Me.TextBox132
            Group1.Name = "Group1"
            Group1.ReportItem = Me.txtDisc1
            Group2.Name = "Group2"
            Group2.ReportItem = Me.txtDisc2
            Group3.Name = "Group3"
            Group3.ReportItem = Me.txtDisc3
            Group4.Name = "Group4"
            Group4.ReportItem = Me.txtDisc4
            Group5.Name = "Group5"
            Group5.ReportItem = Me.txtDisc5
            Group6.Name = "Group6"
            Group6.ReportItem = Me.txtDisc6
            Group7.Name = "Group7"
            Group7.ReportItem = Me.txtDisc7
            Group8.Name = "Group8"
            Group8.ReportItem = Me.txtDisc8
            Group9.Name = "Group9"
            Group9.ReportItem = Me.txtDisc9
            Group10.Name = "Group10"
            Group10.ReportItem = Me.txtDisc10
            Group11.Name = "Group11"
            Group11.ReportItem = Me.txtDisc11
            Group12.Name = "Group12"
            Group12.ReportItem = Me.txtDisc12
            Group13.Name = "Group13"
            Group13.ReportItem = Me.txtDisc13
            Group15.Name = "Group15"
            Group15.ReportItem = Me.txtDisc14
            Group16.Name = "Group16"
            Group16.ReportItem = Me.txtDisc15
            Group17.Name = "Group17"
            Group17.ReportItem = Me.txtDisc16
            Group20.Name = "Group20"
            Group20.ReportItem = Me.txtDisc17
            Group18.Name = "Group18"
            Group18.ReportItem = Me.TextBox60
            Group14.Name = "Group14"
            Group14.ReportItem = Me.txtRepetentes1a17
            Group19.Name = "Group19"
            Group19.ReportItem = Me.TextBox134
            Me.tblDisciplinas1a17.ColumnGroups.Add(tblDisciplinas1a17_Title_Group)
            Me.tblDisciplinas1a17.ColumnGroups.Add(tblDisciplinas1a17_Title_Group1)
            Me.tblDisciplinas1a17.ColumnGroups.Add(tblDisciplinas1a17_Title_Group2)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group1)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group2)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group3)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group4)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group5)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group6)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group7)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group8)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group9)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group10)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group11)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group12)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group13)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group15)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group16)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group17)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group20)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group18)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group14)
            Me.tblDisciplinas1a17.ColumnGroups.Add(Group19)
            Me.tblDisciplinas1a17.ColumnHeadersPrintOnEveryPage = True
            tblDisciplinas1a17_Item_Collection = New Telerik.Reporting.ReportItemBase(45) {}
            tblDisciplinas1a17_Item_Collection(0) = Me.TextBox5
            tblDisciplinas1a17_Item_Collection(1) = Me.txtRowDisc8
            tblDisciplinas1a17_Item_Collection(2) = Me.txtRowDisc9
            tblDisciplinas1a17_Item_Collection(3) = Me.txtRowDisc10
            tblDisciplinas1a17_Item_Collection(4) = Me.txtRowDisc11
            tblDisciplinas1a17_Item_Collection(5) = Me.txtRowDisc12
            tblDisciplinas1a17_Item_Collection(6) = Me.txtRowDisc13
            tblDisciplinas1a17_Item_Collection(7) = Me.TextBox13
            tblDisciplinas1a17_Item_Collection(8) = Me.TextBox14
            tblDisciplinas1a17_Item_Collection(9) = Me.TextBox15
            tblDisciplinas1a17_Item_Collection(10) = Me.TextBox16
            tblDisciplinas1a17_Item_Collection(11) = Me.TextBox17
            tblDisciplinas1a17_Item_Collection(12) = Me.txtRowDisc14
            tblDisciplinas1a17_Item_Collection(13) = Me.txtRowDisc15
            tblDisciplinas1a17_Item_Collection(14) = Me.txtRowDisc16
            tblDisciplinas1a17_Item_Collection(15) = Me.txtRowDisc17
            tblDisciplinas1a17_Item_Collection(16) = Me.txtRowDisc1
            tblDisciplinas1a17_Item_Collection(17) = Me.txtRowDisc2
            tblDisciplinas1a17_Item_Collection(18) = Me.txtRowDisc3
            tblDisciplinas1a17_Item_Collection(19) = Me.txtRowDisc4
            tblDisciplinas1a17_Item_Collection(20) = Me.txtRowDisc5
            tblDisciplinas1a17_Item_Collection(21) = Me.txtRowDisc6
            tblDisciplinas1a17_Item_Collection(22) = Me.txtRowDisc7
            tblDisciplinas1a17_Item_Collection(23) = Me.TextBox34
            tblDisciplinas1a17_Item_Collection(24) = Me.TextBox35
            tblDisciplinas1a17_Item_Collection(25) = Me.TextBox132
            tblDisciplinas1a17_Item_Collection(26) = Me.txtDisc1
            tblDisciplinas1a17_Item_Collection(27) = Me.txtDisc2
            tblDisciplinas1a17_Item_Collection(28) = Me.txtDisc3
            tblDisciplinas1a17_Item_Collection(29) = Me.txtDisc4
            tblDisciplinas1a17_Item_Collection(30) = Me.txtDisc5
            tblDisciplinas1a17_Item_Collection(31) = Me.txtDisc6
            tblDisciplinas1a17_Item_Collection(32) = Me.txtDisc7
            tblDisciplinas1a17_Item_Collection(33) = Me.txtDisc8
            tblDisciplinas1a17_Item_Collection(34) = Me.txtDisc9
            tblDisciplinas1a17_Item_Collection(35) = Me.txtDisc10
            tblDisciplinas1a17_Item_Collection(36) = Me.txtDisc11
            tblDisciplinas1a17_Item_Collection(37) = Me.txtDisc12
            tblDisciplinas1a17_Item_Collection(38) = Me.txtDisc13
            tblDisciplinas1a17_Item_Collection(39) = Me.txtDisc14
            tblDisciplinas1a17_Item_Collection(40) = Me.txtDisc15
            tblDisciplinas1a17_Item_Collection(41) = Me.txtDisc16
            tblDisciplinas1a17_Item_Collection(42) = Me.txtDisc17
            tblDisciplinas1a17_Item_Collection(43) = Me.TextBox60
            tblDisciplinas1a17_Item_Collection(44) = Me.txtRepetentes1a17
            tblDisciplinas1a17_Item_Collection(45) = Me.TextBox134
            Me.tblDisciplinas1a17.Items.AddRange(tblDisciplinas1a17_Item_Collection)
            Me.tblDisciplinas1a17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.tblDisciplinas1a17.Name = "tblDisciplinas1a17"
            tblDisciplinas1a17_Detail_Group.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
            tblDisciplinas1a17_Detail_Group.Name = "DetailGroup"
            Me.tblDisciplinas1a17.RowGroups.Add(tblDisciplinas1a17_Detail_Group)
            Me.tblDisciplinas1a17.RowHeadersPrintOnEveryPage = True
            Me.tblDisciplinas1a17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88494873046875R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
            Me.tblDisciplinas1a17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.tblDisciplinas1a17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox5.KeepTogether = False
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.719214916229248R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox5.Value = "= Fields.Idade"
            Me.txtRowDisc8.KeepTogether = False
            Me.txtRowDisc8.Name = "txtRowDisc8"
            Me.txtRowDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc8.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc8.Value = "=Fields.Disc8"
            Me.txtRowDisc9.KeepTogether = False
            Me.txtRowDisc9.Name = "txtRowDisc9"
            Me.txtRowDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc9.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc9.Value = "=Fields.Disc9"
            Me.txtRowDisc10.KeepTogether = False
            Me.txtRowDisc10.Name = "txtRowDisc10"
            Me.txtRowDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc10.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc10.Value = "=Fields.Disc10"
            Me.txtRowDisc11.KeepTogether = False
            Me.txtRowDisc11.Name = "txtRowDisc11"
            Me.txtRowDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc11.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc11.Value = "=Fields.Disc11"
            Me.txtRowDisc12.KeepTogether = False
            Me.txtRowDisc12.Name = "txtRowDisc12"
            Me.txtRowDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc12.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc12.Value = "=Fields.Disc12"
            Me.txtRowDisc13.KeepTogether = False
            Me.txtRowDisc13.Name = "txtRowDisc13"
            Me.txtRowDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc13.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc13.Value = "=Fields.Disc13"
            Me.TextBox13.KeepTogether = False
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox13.Value = "=Fields.Situacao"
            Me.TextBox14.KeepTogether = False
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1844435930252075R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox14.Value = "=Fields.Num_Proc"
            Me.TextBox15.KeepTogether = False
            Me.TextBox15.Name = "TextBox15"
            Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox15.Value = "= Fields.Num_Matric"
            Me.TextBox16.KeepTogether = False
            Me.TextBox16.Name = "TextBox16"
            Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.182379245758057R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox16.Value = "= Fields.Nome"
            Me.TextBox17.KeepTogether = False
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.Value = "= Fields.Repetente"
            Me.txtRowDisc14.Name = "txtRowDisc14"
            Me.txtRowDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc14.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc14.Value = "=Fields.Disc14"
            Me.txtRowDisc15.Name = "txtRowDisc15"
            Me.txtRowDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc15.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc15.Value = "=Fields.Disc15"
            Me.txtRowDisc16.Name = "txtRowDisc16"
            Me.txtRowDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc16.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc16.Value = "=Fields.Disc16"
            Me.txtRowDisc17.Name = "txtRowDisc17"
            Me.txtRowDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc17.Value = "=Fields.Disc17"
            Me.txtRowDisc1.KeepTogether = False
            Me.txtRowDisc1.Name = "txtRowDisc1"
            Me.txtRowDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc1.TextWrap = True
            Me.txtRowDisc1.Value = "=Fields.Disc1"
            Me.txtRowDisc2.KeepTogether = False
            Me.txtRowDisc2.Name = "txtRowDisc2"
            Me.txtRowDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc2.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc2.Value = "=Fields.Disc2"
            Me.txtRowDisc3.KeepTogether = False
            Me.txtRowDisc3.Name = "txtRowDisc3"
            Me.txtRowDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc3.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc3.Value = "=Fields.Disc3"
            Me.txtRowDisc4.KeepTogether = False
            Me.txtRowDisc4.Name = "txtRowDisc4"
            Me.txtRowDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc4.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc4.Value = "=Fields.Disc4"
            Me.txtRowDisc5.KeepTogether = False
            Me.txtRowDisc5.Name = "txtRowDisc5"
            Me.txtRowDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc5.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc5.Value = "=Fields.Disc5"
            Me.txtRowDisc6.KeepTogether = False
            Me.txtRowDisc6.Name = "txtRowDisc6"
            Me.txtRowDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc6.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc6.Value = "=Fields.Disc6"
            Me.txtRowDisc7.KeepTogether = False
            Me.txtRowDisc7.Name = "txtRowDisc7"
            Me.txtRowDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtRowDisc7.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtRowDisc7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtRowDisc7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtRowDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtRowDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRowDisc7.Value = "=Fields.Disc7"
            Me.TextBox107.Angle = 0.0R
            Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(3.06770920753479R))
            Me.TextBox107.Name = "TextBox107"
            Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            Me.TextBox107.Style.Color = System.Drawing.Color.Gray
            Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox107.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
            Me.tblTotais1a17.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.21499252319336R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.644981384277344R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.190001964569092R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
            Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.839999198913574R)))
            Me.tblTotais1a17.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.0R)))
            Me.tblTotais1a17.Body.SetCellContent(0, 1, TextBox78)
            Me.tblTotais1a17.Body.SetCellContent(0, 2, TextBox79)
            Me.tblTotais1a17.Body.SetCellContent(0, 3, TextBox80)
            Me.tblTotais1a17.Body.SetCellContent(0, 4, TextBox81)
            Me.tblTotais1a17.Body.SetCellContent(0, 6, TextBox82)
            Me.tblTotais1a17.Body.SetCellContent(0, 5, TextBox83)
            Me.tblTotais1a17.Body.SetCellContent(0, 7, TextBox87)
            Me.tblTotais1a17.Body.SetCellContent(0, 8, TextBox88)
            Me.tblTotais1a17.Body.SetCellContent(0, 10, TextBox89)
            Me.tblTotais1a17.Body.SetCellContent(0, 9, TextBox94)
            Me.tblTotais1a17.Body.SetCellContent(0, 11, TextBox117)
            Me.tblTotais1a17.Body.SetCellContent(0, 12, TextBox119)
            Me.tblTotais1a17.Body.SetCellContent(0, 13, TextBox121)
            Me.tblTotais1a17.Body.SetCellContent(0, 15, TextBox123)
            Me.tblTotais1a17.Body.SetCellContent(0, 14, TextBox127)
            Me.tblTotais1a17.Body.SetCellContent(0, 18, TextBox129)
            Me.tblTotais1a17.Body.SetCellContent(0, 16, TextBox131)
            Me.tblTotais1a17.Body.SetCellContent(0, 17, TextBox155)
            Me.tblTotais1a17.Body.SetCellContent(0, 19, TextBox157)
            Me.tblTotais1a17.Body.SetCellContent(0, 0, TextBox180)
            Me.tblTotais1a17.Body.SetCellContent(0, 20, TextBox139)
            Me.tblTotais1a17.Body.SetCellContent(0, 21, TextBox141)
            Me.tblTotais1a17.Body.SetCellContent(0, 22, TextBox143)
        End Sub
    End Class
End Namespace
