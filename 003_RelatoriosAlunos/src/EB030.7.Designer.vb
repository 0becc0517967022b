Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart7()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0132470130920410R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.7276401519775391R)))
        tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.050687789916992R)))
        tblDisciplinas18a34.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
        tblDisciplinas18a34.Body.SetCellContent(0, 2, TextBox64)
        tblDisciplinas18a34.Body.SetCellContent(0, 3, txtRowDisc18)
        tblDisciplinas18a34.Body.SetCellContent(0, 4, txtRowDisc19)
        tblDisciplinas18a34.Body.SetCellContent(0, 5, txtRowDisc20)
        tblDisciplinas18a34.Body.SetCellContent(0, 6, txtRowDisc21)
        tblDisciplinas18a34.Body.SetCellContent(0, 7, txtRowDisc22)
        tblDisciplinas18a34.Body.SetCellContent(0, 8, txtRowDisc23)
        tblDisciplinas18a34.Body.SetCellContent(0, 9, txtRowDisc24)
        tblDisciplinas18a34.Body.SetCellContent(0, 10, txtRowDisc25)
        tblDisciplinas18a34.Body.SetCellContent(0, 11, txtRowDisc26)
        tblDisciplinas18a34.Body.SetCellContent(0, 12, txtRowDisc27)
        tblDisciplinas18a34.Body.SetCellContent(0, 13, txtRowDisc28)
        tblDisciplinas18a34.Body.SetCellContent(0, 14, txtRowDisc29)
        tblDisciplinas18a34.Body.SetCellContent(0, 15, txtRowDisc30)
        tblDisciplinas18a34.Body.SetCellContent(0, 20, TextBox85)
        tblDisciplinas18a34.Body.SetCellContent(0, 1, TextBox91)
        tblDisciplinas18a34.Body.SetCellContent(0, 21, TextBox137)
        tblDisciplinas18a34.Body.SetCellContent(0, 16, txtRowDisc31)
        tblDisciplinas18a34.Body.SetCellContent(0, 17, txtRowDisc32)
        tblDisciplinas18a34.Body.SetCellContent(0, 18, txtRowDisc33)
        tblDisciplinas18a34.Body.SetCellContent(0, 19, txtRowDisc34)
        tblDisciplinas18a34.Body.SetCellContent(0, 0, TextBox1)
        tblDisciplinas18a34.Body.SetCellContent(0, 22, TextBox3)
        group2.ReportItem = TextBox92
        group9.ReportItem = TextBox106
        group20.ReportItem = TextBox38
        group21.Name = "Group1"
        group21.ReportItem = txtDisc18
        group22.Name = "Group2"
        group22.ReportItem = txtDisc19
        group23.Name = "Group3"
        group23.ReportItem = txtDisc20
        group24.Name = "Group4"
        group24.ReportItem = txtDisc21
        group25.Name = "Group5"
        group25.ReportItem = txtDisc22
        group26.Name = "Group6"
        group26.ReportItem = txtDisc23
        group27.Name = "Group7"
        group27.ReportItem = txtDisc24
        group28.Name = "Group8"
        group28.ReportItem = txtDisc25
        group29.Name = "Group9"
        group29.ReportItem = txtDisc26
        group30.Name = "Group10"
        group30.ReportItem = txtDisc27
        group31.Name = "Group11"
        group31.ReportItem = txtDisc28
        group32.Name = "Group12"
        group32.ReportItem = txtDisc29
        group33.Name = "Group13"
        group33.ReportItem = txtDisc30
        group34.Name = "Group15"
        group34.ReportItem = txtDisc31
        group35.Name = "Group16"
        group35.ReportItem = txtDisc32
        group36.Name = "Group17"
        group36.ReportItem = txtDisc33
        group37.Name = "Group20"
        group37.ReportItem = txtDisc34
        group38.Name = "Group18"
        group38.ReportItem = TextBox138
        group39.Name = "Group14"
        group39.ReportItem = txtRepetentes18a34
        group40.Name = "Group19"
        group40.ReportItem = TextBox135
        Me.tblDisciplinas18a34.ColumnGroups.Add(group2)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group9)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group20)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group21)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group22)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group23)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group24)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group25)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group26)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group27)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group28)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group29)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group30)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group31)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group32)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group33)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group34)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group35)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group36)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group37)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group38)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group39)
        Me.tblDisciplinas18a34.ColumnGroups.Add(group40)
        Me.tblDisciplinas18a34.ColumnHeadersPrintOnEveryPage = True
        Me.tblDisciplinas18a34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox64, Me.txtRowDisc18, Me.txtRowDisc19, Me.txtRowDisc20, Me.txtRowDisc21, Me.txtRowDisc22, Me.txtRowDisc23, Me.txtRowDisc24, Me.txtRowDisc25, Me.txtRowDisc26, Me.txtRowDisc27, Me.txtRowDisc28, Me.txtRowDisc29, Me.txtRowDisc30, Me.TextBox85, Me.TextBox91, Me.TextBox137, Me.txtRowDisc31, Me.txtRowDisc32, Me.txtRowDisc33, Me.txtRowDisc34, Me.TextBox1, Me.TextBox3, Me.TextBox92, Me.TextBox106, Me.TextBox38, Me.txtDisc18, Me.txtDisc19, Me.txtDisc20, Me.txtDisc21, Me.txtDisc22, Me.txtDisc23, Me.txtDisc24, Me.txtDisc25, Me.txtDisc26, Me.txtDisc27, Me.txtDisc28, Me.txtDisc29, Me.txtDisc30, Me.txtDisc31, Me.txtDisc32, Me.txtDisc33, Me.txtDisc34, Me.TextBox138, Me.txtRepetentes18a34, Me.TextBox135})
        Me.tblDisciplinas18a34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.059999566525220871R))
        Me.tblDisciplinas18a34.Name = "tblDisciplinas18a34"
        group41.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group41.Name = "DetailGroup"
        Me.tblDisciplinas18a34.RowGroups.Add(group41)
        Me.tblDisciplinas18a34.RowHeadersPrintOnEveryPage = True
        Me.tblDisciplinas18a34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.82780456542969R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.tblDisciplinas18a34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblDisciplinas18a34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.StopIfTrue = True
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox64.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox64.KeepTogether = False
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71921491622924805R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "= Fields.Idade"
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.txtRowDisc18.KeepTogether = False
        Me.txtRowDisc18.Name = "txtRowDisc18"
        Me.txtRowDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc18.Value = "=Fields.Disc18"
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.txtRowDisc19.KeepTogether = False
        Me.txtRowDisc19.Name = "txtRowDisc19"
        Me.txtRowDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc19.Value = "=Fields.Disc19"
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.txtRowDisc20.KeepTogether = False
        Me.txtRowDisc20.Name = "txtRowDisc20"
        Me.txtRowDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc20.Value = "=Fields.Disc20"
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.txtRowDisc21.KeepTogether = False
        Me.txtRowDisc21.Name = "txtRowDisc21"
        Me.txtRowDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc21.Value = "=Fields.Disc21"
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.StopIfTrue = True
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.txtRowDisc22.KeepTogether = False
        Me.txtRowDisc22.Name = "txtRowDisc22"
        Me.txtRowDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc22.Value = "=Fields.Disc22"
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.StopIfTrue = True
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.txtRowDisc23.KeepTogether = False
        Me.txtRowDisc23.Name = "txtRowDisc23"
        Me.txtRowDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc23.Value = "=Fields.Disc23"
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.StopIfTrue = True
        formattingRule8.Style.Color = System.Drawing.Color.Navy
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.txtRowDisc24.KeepTogether = False
        Me.txtRowDisc24.Name = "txtRowDisc24"
        Me.txtRowDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc24.Value = "=Fields.Disc24"
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.StopIfTrue = True
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.txtRowDisc25.KeepTogether = False
        Me.txtRowDisc25.Name = "txtRowDisc25"
        Me.txtRowDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc25.Value = "=Fields.Disc25"
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.StopIfTrue = True
        formattingRule10.Style.Color = System.Drawing.Color.Navy
        formattingRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.txtRowDisc26.KeepTogether = False
        Me.txtRowDisc26.Name = "txtRowDisc26"
        Me.txtRowDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc26.Value = "=Fields.Disc26"
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.StopIfTrue = True
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.txtRowDisc27.KeepTogether = False
        Me.txtRowDisc27.Name = "txtRowDisc27"
        Me.txtRowDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc27.Value = "=Fields.Disc27"
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.StopIfTrue = True
        formattingRule12.Style.Color = System.Drawing.Color.Navy
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.txtRowDisc28.KeepTogether = False
        Me.txtRowDisc28.Name = "txtRowDisc28"
        Me.txtRowDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc28.Value = "=Fields.Disc28"
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.StopIfTrue = True
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.txtRowDisc29.KeepTogether = False
        Me.txtRowDisc29.Name = "txtRowDisc29"
        Me.txtRowDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc29.Value = "=Fields.Disc29"
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.StopIfTrue = True
        formattingRule14.Style.Color = System.Drawing.Color.Navy
        formattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.txtRowDisc30.KeepTogether = False
        Me.txtRowDisc30.Name = "txtRowDisc30"
        Me.txtRowDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc30.Value = "=Fields.Disc30"
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.StopIfTrue = True
        formattingRule15.Style.Color = System.Drawing.Color.Navy
        formattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox85.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.TextBox85.KeepTogether = False
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50132459402084351R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "=Fields.Situacao"
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule16.StopIfTrue = True
        formattingRule16.Style.Color = System.Drawing.Color.Navy
        formattingRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox91.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.TextBox91.KeepTogether = False
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1823792457580566R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.Nome"
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.StopIfTrue = True
        formattingRule17.Style.Color = System.Drawing.Color.Navy
        formattingRule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox137.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox137.KeepTogether = False
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57276362180709839R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "= Fields.Repetente"
        Me.txtRowDisc31.KeepTogether = False
        Me.txtRowDisc31.Name = "txtRowDisc31"
        Me.txtRowDisc31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc31.Value = "=Fields.Disc31"
        Me.txtRowDisc32.KeepTogether = False
        Me.txtRowDisc32.Name = "txtRowDisc32"
        Me.txtRowDisc32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc32.Value = "=Fields.Disc32"
        Me.txtRowDisc33.KeepTogether = False
        Me.txtRowDisc33.Name = "txtRowDisc33"
        Me.txtRowDisc33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc33.Value = "=Fields.Disc33"
        Me.txtRowDisc34.KeepTogether = False
        Me.txtRowDisc34.Name = "txtRowDisc34"
        Me.txtRowDisc34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc34.Value = "=Fields.Disc34"
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule18.StopIfTrue = True
        formattingRule18.Style.Color = System.Drawing.Color.Navy
        formattingRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        formattingRule18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox1.KeepTogether = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub

End Class
End Namespace
