Imports Telerik.Reporting
Imports System.Drawing
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core

Namespace Relatorios.Alunos.EB216
Partial Public Class RelatorioEB216
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table1Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table1Group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table2Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Table3Group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = True
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Tabelas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(72.0R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox54)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox66)
        Table1Group1.Name = "Group2"
        TableGroup1.ChildGroups.Add(Table1Group1)
        TableGroup1.ReportItem = Me.TextBox89
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox54, Me.TextBox66, Me.TextBox89})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.29999986290931702!))
        Me.Table1.Name = "Table1"
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup2.Name = "DetailGroup"
        Table1Group2.Name = "group34"
        Me.Table1.RowGroups.Add(TableGroup2)
        Me.Table1.RowGroups.Add(Table1Group2)
        Me.Table1.RowHeadersPrintOnEveryPage = False
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(72.0!), Telerik.Reporting.Drawing.Unit.Cm(1.5!))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1999998092651367), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522))
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox54.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0!)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(72.0!), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761!))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox66.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.StyleName = ""
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Tabelas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.0000009536743164)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(65.000030517578125)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761!)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox56)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox61)
        Table2Group1.Name = "Group2"
        TableGroup3.ChildGroups.Add(Table2Group1)
        TableGroup3.Name = "group33"
        TableGroup3.ReportItem = Me.TextBox59
        TableGroup4.Name = "group36"
        TableGroup5.ChildGroups.Add(TableGroup4)
        TableGroup5.Name = "group35"
        TableGroup5.ReportItem = Me.TextBox58
        TableGroup6.ChildGroups.Add(TableGroup3)
        TableGroup6.ChildGroups.Add(TableGroup5)
        TableGroup6.ReportItem = Me.TextBox57
        Me.Table2.ColumnGroups.Add(TableGroup6)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox56, Me.TextBox61, Me.TextBox57, Me.TextBox59, Me.TextBox58})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.8385419845581055!), Telerik.Reporting.Drawing.Unit.Cm(0.29999986290931702!))
        Me.Table2.Name = "Table2"
        TableGroup7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup7.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup7)
        Me.Table2.RowHeadersPrintOnEveryPage = False
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(72.0!), Telerik.Reporting.Drawing.Unit.Cm(1.5!))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104!), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761!))
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox56.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0!)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = ""
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4999995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761!))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox61.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox61.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox61.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0!)
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        '
        'TextBox65
        '
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.683535575866699!), Telerik.Reporting.Drawing.Unit.Cm(0.29969948530197144!))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox65.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.Color = System.Drawing.Color.Navy
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "HORÁRIO"
        '
        'pnlHorario
        '
        Me.pnlHorario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.700000762939453!), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896!))
        Me.pnlHorario.Name = "pnlHorario"
        Me.pnlHorario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.983536720275879!), Telerik.Reporting.Drawing.Unit.Cm(0.99990016222000122!))
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6000006198883057!)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox11, Me.TextBox1, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.Table3, Me.TextBox69, Me.TextBox72, Me.TextBox75})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896!))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367!), Telerik.Reporting.Drawing.Unit.Cm(0.50937515497207642!))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Docente"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896!))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.5!), Telerik.Reporting.Drawing.Unit.Cm(0.50937515497207642!))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.NomeProfessor"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.699800491333008!), Telerik.Reporting.Drawing.Unit.Cm(0.59999984502792358!))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0!)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "FICHA DE ASSIDUIDADE"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.183744430541992!), Telerik.Reporting.Drawing.Unit.Cm(0.79937505722045898!))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.499791145324707!), Telerik.Reporting.Drawing.Unit.Cm(0.50999999046325684!))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Disciplina"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.983543395996094!), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896!))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367!), Telerik.Reporting.Drawing.Unit.Cm(0.50937515497207642!))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.White
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Disciplina"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9998998641967773!), Telerik.Reporting.Drawing.Unit.Cm(0.59999984502792358!))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox9.Style.Color = System.Drawing.Color.White
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0!)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4.0!)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Mes"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Dados"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(81.999992370605469)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000028610229492)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000042915344238)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000028610229492)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000028610229492)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000028610229492)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000019073486328)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000019073486328)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000019073486328)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000019073486328)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000019073486328)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000028610229492)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000019073486328)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000019073486328)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999961853027344)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.999984741210938)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.999984741210938)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox90)
        Me.Table3.Body.SetCellContent(0, 32, Me.TextBox92)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox2)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox3)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox12)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox15)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox18)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox20)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox22)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox24)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox26)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox28)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox30)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox32)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox34)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox36)
        Me.Table3.Body.SetCellContent(0, 15, Me.txtCF15)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox39)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox53)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox10)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox14)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox17)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox21)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox25)
        Me.Table3.Body.SetCellContent(0, 23, Me.TextBox29)
        Me.Table3.Body.SetCellContent(0, 24, Me.TextBox33)
        Me.Table3.Body.SetCellContent(0, 25, Me.TextBox37)
        Me.Table3.Body.SetCellContent(0, 26, Me.TextBox40)
        Me.Table3.Body.SetCellContent(0, 27, Me.TextBox42)
        Me.Table3.Body.SetCellContent(0, 28, Me.TextBox44)
        Me.Table3.Body.SetCellContent(0, 29, Me.TextBox46)
        Me.Table3.Body.SetCellContent(0, 30, Me.TextBox48)
        Me.Table3.Body.SetCellContent(0, 31, Me.TextBox50)
        Me.Table3.Body.SetCellContent(0, 33, Me.TextBox52)
        Table3Group1.Name = "Group2"
        TableGroup8.ChildGroups.Add(Table3Group1)
        TableGroup8.ReportItem = Me.TextBox316
        Table3Group3.Name = "Group77"
        TableGroup9.ChildGroups.Add(Table3Group3)
        TableGroup9.Name = "Group76"
        TableGroup9.ReportItem = Me.TextBox320
        Table3Group5.Name = "Group4"
        TableGroup10.ChildGroups.Add(Table3Group5)
        TableGroup10.Name = "Group3"
        TableGroup10.ReportItem = Me.TextBox324
        Table3Group7.Name = "Group10"
        TableGroup11.ChildGroups.Add(Table3Group7)
        TableGroup11.Name = "Group9"
        TableGroup11.ReportItem = Me.TextBox328
        Table3Group9.Name = "Group16"
        TableGroup12.ChildGroups.Add(Table3Group9)
        TableGroup12.Name = "Group15"
        TableGroup12.ReportItem = Me.TextBox332
        Table3Group11.Name = "Group22"
        TableGroup13.ChildGroups.Add(Table3Group11)
        TableGroup13.Name = "Group21"
        TableGroup13.ReportItem = Me.TextBox336
        Table3Group13.Name = "Group28"
        TableGroup14.ChildGroups.Add(Table3Group13)
        TableGroup14.Name = "Group27"
        TableGroup14.ReportItem = Me.TextBox340
        Table3Group15.Name = "Group34"
        TableGroup15.ChildGroups.Add(Table3Group15)
        TableGroup15.Name = "Group33"
        TableGroup15.ReportItem = Me.TextBox344
        Table3Group17.Name = "Group40"
        TableGroup16.ChildGroups.Add(Table3Group17)
        TableGroup16.Name = "Group39"
        TableGroup16.ReportItem = Me.TextBox348
        Table3Group19.Name = "Group46"
        TableGroup17.ChildGroups.Add(Table3Group19)
        TableGroup17.Name = "Group45"
        TableGroup17.ReportItem = Me.TextBox352
        Table3Group21.Name = "Group52"
        TableGroup18.ChildGroups.Add(Table3Group21)
        TableGroup18.Name = "Group51"
        TableGroup18.ReportItem = Me.TextBox356
        Table3Group23.Name = "Group58"
        TableGroup19.ChildGroups.Add(Table3Group23)
        TableGroup19.Name = "Group57"
        TableGroup19.ReportItem = Me.TextBox360
        Table3Group25.Name = "Group66"
        TableGroup20.ChildGroups.Add(Table3Group25)
        TableGroup20.Name = "Group65"
        TableGroup20.ReportItem = Me.TextBox365
        Table3Group27.Name = "Group72"
        TableGroup21.ChildGroups.Add(Table3Group27)
        TableGroup21.Name = "Group71"
        TableGroup21.ReportItem = Me.TextBox369
        Table3Group29.Name = "Group84"
        TableGroup22.ChildGroups.Add(Table3Group29)
        TableGroup22.Name = "Group83"
        TableGroup22.ReportItem = Me.TextBox373
        Table3Group31.Name = "Group90"
        TableGroup23.ChildGroups.Add(Table3Group31)
        TableGroup23.Name = "Group89"
        TableGroup23.ReportItem = Me.TextBox377
        Table3Group33.Name = "Group96"
        TableGroup24.ChildGroups.Add(Table3Group33)
        TableGroup24.Name = "Group95"
        TableGroup24.ReportItem = Me.TextBox381
        Table3Group35.Name = "group2"
        TableGroup25.ChildGroups.Add(Table3Group35)
        TableGroup25.Name = "group1"
        TableGroup25.ReportItem = Me.TextBox5
        Table3Group37.Name = "group4"
        TableGroup26.ChildGroups.Add(Table3Group37)
        TableGroup26.Name = "group3"
        TableGroup26.ReportItem = Me.TextBox13
        Table3Group39.Name = "group6"
        TableGroup27.ChildGroups.Add(Table3Group39)
        TableGroup27.Name = "group5"
        TableGroup27.ReportItem = Me.TextBox16
        Table3Group41.Name = "group8"
        TableGroup28.ChildGroups.Add(Table3Group41)
        TableGroup28.Name = "group7"
        TableGroup28.ReportItem = Me.TextBox19
        Table3Group43.Name = "group10"
        TableGroup29.ChildGroups.Add(Table3Group43)
        TableGroup29.Name = "group9"
        TableGroup29.ReportItem = Me.TextBox23
        Table3Group45.Name = "group12"
        TableGroup30.ChildGroups.Add(Table3Group45)
        TableGroup30.Name = "group11"
        TableGroup30.ReportItem = Me.TextBox27
        Table3Group47.Name = "group14"
        TableGroup31.ChildGroups.Add(Table3Group47)
        TableGroup31.Name = "group13"
        TableGroup31.ReportItem = Me.TextBox31
        Table3Group49.Name = "group16"
        TableGroup32.ChildGroups.Add(Table3Group49)
        TableGroup32.Name = "group15"
        TableGroup32.ReportItem = Me.TextBox35
        Table3Group51.Name = "group18"
        TableGroup33.ChildGroups.Add(Table3Group51)
        TableGroup33.Name = "group17"
        TableGroup33.ReportItem = Me.TextBox38
        Table3Group53.Name = "group20"
        TableGroup34.ChildGroups.Add(Table3Group53)
        TableGroup34.Name = "group19"
        TableGroup34.ReportItem = Me.TextBox41
        Table3Group55.Name = "group22"
        TableGroup35.ChildGroups.Add(Table3Group55)
        TableGroup35.Name = "group21"
        TableGroup35.ReportItem = Me.TextBox43
        Table3Group57.Name = "group24"
        TableGroup36.ChildGroups.Add(Table3Group57)
        TableGroup36.Name = "group23"
        TableGroup36.ReportItem = Me.TextBox45
        Table3Group59.Name = "group26"
        TableGroup37.ChildGroups.Add(Table3Group59)
        TableGroup37.Name = "group25"
        TableGroup37.ReportItem = Me.TextBox47
        Table3Group61.Name = "group28"
        TableGroup38.ChildGroups.Add(Table3Group61)
        TableGroup38.Name = "group27"
        TableGroup38.ReportItem = Me.TextBox49
        Table3Group63.Name = "group30"
        TableGroup39.ChildGroups.Add(Table3Group63)
        TableGroup39.Name = "group29"
        TableGroup39.ReportItem = Me.TextBox51
        Table3Group65.Name = "Group63"
        TableGroup40.ChildGroups.Add(Table3Group65)
        TableGroup40.Name = "Group62"
        TableGroup40.ReportItem = Me.TextBox382
        Table3Group68.Name = "group32"
        TableGroup41.ChildGroups.Add(Table3Group68)
        TableGroup41.Name = "group31"
        TableGroup41.ReportItem = Me.TextBox55
        Me.Table3.ColumnGroups.Add(TableGroup8)
        Me.Table3.ColumnGroups.Add(TableGroup9)
        Me.Table3.ColumnGroups.Add(TableGroup10)
        Me.Table3.ColumnGroups.Add(TableGroup11)
        Me.Table3.ColumnGroups.Add(TableGroup12)
        Me.Table3.ColumnGroups.Add(TableGroup13)
        Me.Table3.ColumnGroups.Add(TableGroup14)
        Me.Table3.ColumnGroups.Add(TableGroup15)
        Me.Table3.ColumnGroups.Add(TableGroup16)
        Me.Table3.ColumnGroups.Add(TableGroup17)
        Me.Table3.ColumnGroups.Add(TableGroup18)
        Me.Table3.ColumnGroups.Add(TableGroup19)
        Me.Table3.ColumnGroups.Add(TableGroup20)
        Me.Table3.ColumnGroups.Add(TableGroup21)
        Me.Table3.ColumnGroups.Add(TableGroup22)
        Me.Table3.ColumnGroups.Add(TableGroup23)
        Me.Table3.ColumnGroups.Add(TableGroup24)
        Me.Table3.ColumnGroups.Add(TableGroup25)
        Me.Table3.ColumnGroups.Add(TableGroup26)
        Me.Table3.ColumnGroups.Add(TableGroup27)
        Me.Table3.ColumnGroups.Add(TableGroup28)
        Me.Table3.ColumnGroups.Add(TableGroup29)
        Me.Table3.ColumnGroups.Add(TableGroup30)
        Me.Table3.ColumnGroups.Add(TableGroup31)
        Me.Table3.ColumnGroups.Add(TableGroup32)
        Me.Table3.ColumnGroups.Add(TableGroup33)
        Me.Table3.ColumnGroups.Add(TableGroup34)
        Me.Table3.ColumnGroups.Add(TableGroup35)
        Me.Table3.ColumnGroups.Add(TableGroup36)
        Me.Table3.ColumnGroups.Add(TableGroup37)
        Me.Table3.ColumnGroups.Add(TableGroup38)
        Me.Table3.ColumnGroups.Add(TableGroup39)
        Me.Table3.ColumnGroups.Add(TableGroup40)
        Me.Table3.ColumnGroups.Add(TableGroup41)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox90, Me.TextBox92, Me.TextBox2, Me.TextBox3, Me.TextBox12, Me.TextBox15, Me.TextBox18, Me.TextBox20, Me.TextBox22, Me.TextBox24, Me.TextBox26, Me.TextBox28, Me.TextBox30, Me.TextBox32, Me.TextBox34, Me.TextBox36, Me.txtCF15, Me.TextBox39, Me.TextBox53, Me.TextBox10, Me.TextBox14, Me.TextBox17, Me.TextBox21, Me.TextBox25, Me.TextBox29, Me.TextBox33, Me.TextBox37, Me.TextBox40, Me.TextBox42, Me.TextBox44, Me.TextBox46, Me.TextBox48, Me.TextBox50, Me.TextBox52, Me.TextBox316, Me.TextBox320, Me.TextBox324, Me.TextBox328, Me.TextBox332, Me.TextBox336, Me.TextBox340, Me.TextBox344, Me.TextBox348, Me.TextBox352, Me.TextBox356, Me.TextBox360, Me.TextBox365, Me.TextBox369, Me.TextBox373, Me.TextBox377, Me.TextBox381, Me.TextBox5, Me.TextBox13, Me.TextBox16, Me.TextBox19, Me.TextBox23, Me.TextBox27, Me.TextBox31, Me.TextBox35, Me.TextBox38, Me.TextBox41, Me.TextBox43, Me.TextBox45, Me.TextBox47, Me.TextBox49, Me.TextBox51, Me.TextBox382, Me.TextBox55})
        Me.Table3.KeepTogether = False
    End Sub
End Class
End Namespace
