Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart6()
        Dim colTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colTableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup215 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup216 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup219 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup221 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup222 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup225 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim colGroup232 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim rowDetailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim evenRowRule As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim firstRowRule As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.TextBox687.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox687.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox687.Style.Color = System.Drawing.Color.Navy
        Me.TextBox687.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox687.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox687.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox687.Value = "3ºT"
        '
        'TextBox688
        '
        Me.TextBox688.Name = "TextBox688"
        Me.TextBox688.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox688.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox688.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox688.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox688.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox688.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox688.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox688.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox688.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox688.Style.Color = System.Drawing.Color.Navy
        Me.TextBox688.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox688.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox688.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox688.Value = "C"
        '
        'TextBox689
        '
        Me.TextBox689.Name = "TextBox689"
        Me.TextBox689.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox689.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox689.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox689.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox689.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox689.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox689.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox689.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox689.Style.Color = System.Drawing.Color.Navy
        Me.TextBox689.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox689.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox689.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox689.Value = "P"
        '
        'TextBox690
        '
        Me.TextBox690.Name = "TextBox690"
        Me.TextBox690.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox690.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox690.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox690.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox690.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox690.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox690.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox690.Style.Color = System.Drawing.Color.Navy
        Me.TextBox690.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox690.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox690.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox690.Value = "4ºT"
        '
        'TextBox684
        '
        Me.TextBox684.Name = "TextBox684"
        Me.TextBox684.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359997272491455R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox684.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox684.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox684.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox684.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox684.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox684.Style.Color = System.Drawing.Color.Navy
        Me.TextBox684.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox684.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox684.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox684.Value = "=Fields.Disciplina6"
        '
        'TextBox692
        '
        Me.TextBox692.Name = "TextBox692"
        Me.TextBox692.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5034643411636353R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.TextBox692.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox692.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox692.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox692.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox692.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox692.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox692.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox692.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox692.Style.Color = System.Drawing.Color.Navy
        Me.TextBox692.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox692.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox692.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox692.Value = "N.º Proc."
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6, Me.TextBox635})
        Me.groupFooterSection.KeepTogether = False
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4978350400924683R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.5199980735778809R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.42000007629394531R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.419999897480011R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5034643411636353R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40569466352462769R)))
        Me.Table6.Body.SetCellContent(0, 50, Me.TextBox649)
        Me.Table6.Body.SetCellContent(0, 33, Me.TextBox663)
        Me.Table6.Body.SetCellContent(0, 32, Me.TextBox677)
        Me.Table6.Body.SetCellContent(0, 31, Me.TextBox691)
        Me.Table6.Body.SetCellContent(0, 30, Me.TextBox693)
        Me.Table6.Body.SetCellContent(0, 29, Me.TextBox694)
        Me.Table6.Body.SetCellContent(0, 28, Me.TextBox695)
        Me.Table6.Body.SetCellContent(0, 27, Me.TextBox696)
        Me.Table6.Body.SetCellContent(0, 26, Me.TextBox697)
        Me.Table6.Body.SetCellContent(0, 25, Me.TextBox698)
        Me.Table6.Body.SetCellContent(0, 24, Me.TextBox699)
        Me.Table6.Body.SetCellContent(0, 23, Me.TextBox700)
        Me.Table6.Body.SetCellContent(0, 22, Me.TextBox701)
        Me.Table6.Body.SetCellContent(0, 21, Me.TextBox702)
        Me.Table6.Body.SetCellContent(0, 20, Me.TextBox703)
        Me.Table6.Body.SetCellContent(0, 19, Me.TextBox704)
        Me.Table6.Body.SetCellContent(0, 18, Me.TextBox705)
        Me.Table6.Body.SetCellContent(0, 17, Me.TextBox706)
        Me.Table6.Body.SetCellContent(0, 16, Me.TextBox707)
        Me.Table6.Body.SetCellContent(0, 15, Me.TextBox708)
        Me.Table6.Body.SetCellContent(0, 14, Me.TextBox709)
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox710)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox711)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox712)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox713)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox714)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox715)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox716)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox717)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox718)
        Me.Table6.Body.SetCellContent(0, 9, Me.TextBox719)
        Me.Table6.Body.SetCellContent(0, 10, Me.TextBox720)
        Me.Table6.Body.SetCellContent(0, 11, Me.TextBox721)
        Me.Table6.Body.SetCellContent(0, 12, Me.TextBox722)
        Me.Table6.Body.SetCellContent(0, 13, Me.TextBox723)
        Me.Table6.Body.SetCellContent(0, 34, Me.TextBox724)
        Me.Table6.Body.SetCellContent(0, 35, Me.TextBox725)
        Me.Table6.Body.SetCellContent(0, 36, Me.TextBox726)
        Me.Table6.Body.SetCellContent(0, 37, Me.TextBox727)
        Me.Table6.Body.SetCellContent(0, 38, Me.TextBox728)
        Me.Table6.Body.SetCellContent(0, 39, Me.TextBox729)
        Me.Table6.Body.SetCellContent(0, 40, Me.TextBox730)
        Me.Table6.Body.SetCellContent(0, 41, Me.TextBox731)
        Me.Table6.Body.SetCellContent(0, 42, Me.TextBox732)
        Me.Table6.Body.SetCellContent(0, 43, Me.TextBox733)
        Me.Table6.Body.SetCellContent(0, 44, Me.TextBox734)
        Me.Table6.Body.SetCellContent(0, 45, Me.TextBox735)
        Me.Table6.Body.SetCellContent(0, 46, Me.TextBox736)
        Me.Table6.Body.SetCellContent(0, 47, Me.TextBox737)
        Me.Table6.Body.SetCellContent(0, 48, Me.TextBox738)
        Me.Table6.Body.SetCellContent(0, 49, Me.TextBox739)
        colTableGroup.Name = "tableGroup"
        colTableGroup.ReportItem = Me.TextBox740
        colTableGroup1.Name = "tableGroup1"
        colTableGroup1.ReportItem = Me.TextBox741
        colGroup6.Name = "group6"
        colGroup6.ReportItem = Me.TextBox742
        colGroup4.Name = "group4"
        colGroup4.ReportItem = Me.TextBox743
        colGroup3.ChildGroups.Add(colGroup6)
        colGroup3.ChildGroups.Add(colGroup4)
        colGroup3.Name = "group3"
        colGroup3.ReportItem = Me.TextBox744
        colGroup8.Name = "group8"
        colGroup8.ReportItem = Me.TextBox745
        colGroup11.Name = "group11"
        colGroup11.ReportItem = Me.TextBox746
        colGroup7.ChildGroups.Add(colGroup8)
        colGroup7.ChildGroups.Add(colGroup11)
        colGroup7.Name = "group7"
        colGroup7.ReportItem = Me.TextBox747
        colGroup20.Name = "group20"
        colGroup20.ReportItem = Me.TextBox748
        colGroup23.Name = "group23"
        colGroup23.ReportItem = Me.TextBox749
        colGroup19.ChildGroups.Add(colGroup20)
        colGroup19.ChildGroups.Add(colGroup23)
        colGroup19.Name = "group19"
        colGroup19.ReportItem = Me.TextBox750
        colGroup26.Name = "group26"
        colGroup26.ReportItem = Me.TextBox751
        colGroup29.Name = "group29"
        colGroup29.ReportItem = Me.TextBox752
        colGroup25.ChildGroups.Add(colGroup26)
        colGroup25.ChildGroups.Add(colGroup29)
        colGroup25.Name = "group25"
        colGroup25.ReportItem = Me.TextBox753
        colTableGroup2.ChildGroups.Add(colGroup3)
        colTableGroup2.ChildGroups.Add(colGroup7)
        colTableGroup2.ChildGroups.Add(colGroup19)
        colTableGroup2.ChildGroups.Add(colGroup25)
        colTableGroup2.Name = "tableGroup2"
        colTableGroup2.ReportItem = Me.TextBox754
        colGroup30.Name = "group30"
        colGroup30.ReportItem = Me.TextBox755
        colGroup33.Name = "group33"
        colGroup33.ReportItem = Me.TextBox756
        colGroup16.ChildGroups.Add(colGroup30)
        colGroup16.ChildGroups.Add(colGroup33)
        colGroup16.Name = "group16"
        colGroup16.ReportItem = Me.TextBox757
        colGroup36.Name = "group36"
        colGroup36.ReportItem = Me.TextBox758
        colGroup39.Name = "group39"
        colGroup39.ReportItem = Me.TextBox759
        colGroup35.ChildGroups.Add(colGroup36)
        colGroup35.ChildGroups.Add(colGroup39)
        colGroup35.Name = "group35"
        colGroup35.ReportItem = Me.TextBox760
        colGroup49.Name = "group49"
        colGroup49.ReportItem = Me.TextBox761
        colGroup52.Name = "group52"
        colGroup52.ReportItem = Me.TextBox762
        colGroup47.ChildGroups.Add(colGroup49)
        colGroup47.ChildGroups.Add(colGroup52)
        colGroup47.Name = "group47"
        colGroup47.ReportItem = Me.TextBox763
        colGroup55.Name = "group55"
        colGroup55.ReportItem = Me.TextBox764
        colGroup153.Name = "group153"
        colGroup153.ReportItem = Me.TextBox765
        colGroup54.ChildGroups.Add(colGroup55)
        colGroup54.ChildGroups.Add(colGroup153)
        colGroup54.Name = "group54"
        colGroup54.ReportItem = Me.TextBox766
        colGroup15.ChildGroups.Add(colGroup16)
        colGroup15.ChildGroups.Add(colGroup35)
        colGroup15.ChildGroups.Add(colGroup47)
        colGroup15.ChildGroups.Add(colGroup54)
        colGroup15.Name = "group15"
        colGroup15.ReportItem = Me.TextBox767
        colGroup162.Name = "group162"
        colGroup162.ReportItem = Me.TextBox768
        colGroup165.Name = "group165"
        colGroup165.ReportItem = Me.TextBox769
        colGroup161.ChildGroups.Add(colGroup162)
        colGroup161.ChildGroups.Add(colGroup165)
        colGroup161.Name = "group161"
        colGroup161.ReportItem = Me.TextBox770
        colGroup168.Name = "group168"
        colGroup168.ReportItem = Me.TextBox771
        colGroup171.Name = "group171"
        colGroup171.ReportItem = Me.TextBox772
        colGroup167.ChildGroups.Add(colGroup168)
        colGroup167.ChildGroups.Add(colGroup171)
        colGroup167.Name = "group167"
        colGroup167.ReportItem = Me.TextBox773
        colGroup180.Name = "group180"
        colGroup180.ReportItem = Me.TextBox774
        colGroup183.Name = "group183"
        colGroup183.ReportItem = Me.TextBox775
        colGroup179.ChildGroups.Add(colGroup180)
        colGroup179.ChildGroups.Add(colGroup183)
        colGroup179.Name = "group179"
        colGroup179.ReportItem = Me.TextBox776
        colGroup186.Name = "group186"
        colGroup186.ReportItem = Me.TextBox777
        colGroup189.Name = "group189"
        colGroup189.ReportItem = Me.TextBox778
        colGroup185.ChildGroups.Add(colGroup186)
        colGroup185.ChildGroups.Add(colGroup189)
        colGroup185.Name = "group185"
        colGroup185.ReportItem = Me.TextBox779
        colGroup160.ChildGroups.Add(colGroup161)
        colGroup160.ChildGroups.Add(colGroup167)
        colGroup160.ChildGroups.Add(colGroup179)
        colGroup160.ChildGroups.Add(colGroup185)
        colGroup160.Name = "group160"
        colGroup160.ReportItem = Me.TextBox780
        colGroup198.Name = "group198"
        colGroup198.ReportItem = Me.TextBox781
        colGroup201.Name = "group201"
        colGroup201.ReportItem = Me.TextBox782
        colGroup197.ChildGroups.Add(colGroup198)
        colGroup197.ChildGroups.Add(colGroup201)
        colGroup197.Name = "group197"
        colGroup197.ReportItem = Me.TextBox783
        colGroup204.Name = "group204"
        colGroup204.ReportItem = Me.TextBox784
        colGroup207.Name = "group207"
        colGroup207.ReportItem = Me.TextBox785
        colGroup203.ChildGroups.Add(colGroup204)
        colGroup203.ChildGroups.Add(colGroup207)
        colGroup203.Name = "group203"
        colGroup203.ReportItem = Me.TextBox786
        colGroup216.Name = "group216"
        colGroup216.ReportItem = Me.TextBox787
        colGroup219.Name = "group219"
        colGroup219.ReportItem = Me.TextBox788
        colGroup215.ChildGroups.Add(colGroup216)
        colGroup215.ChildGroups.Add(colGroup219)
        colGroup215.Name = "group215"
        colGroup215.ReportItem = Me.TextBox789
        colGroup222.Name = "group222"
        colGroup222.ReportItem = Me.TextBox790
        colGroup225.Name = "group225"
        colGroup225.ReportItem = Me.TextBox791
        colGroup221.ChildGroups.Add(colGroup222)
        colGroup221.ChildGroups.Add(colGroup225)
        colGroup221.Name = "group221"
        colGroup221.ReportItem = Me.TextBox792
        colGroup196.ChildGroups.Add(colGroup197)
        colGroup196.ChildGroups.Add(colGroup203)
        colGroup196.ChildGroups.Add(colGroup215)
        colGroup196.ChildGroups.Add(colGroup221)
        colGroup196.Name = "group196"
        colGroup196.ReportItem = Me.TextBox793
        colGroup24.Name = "group24"
        colGroup24.ReportItem = Me.TextBox794
        colGroup31.Name = "group31"
        colGroup31.ReportItem = Me.TextBox795
        colGroup22.ChildGroups.Add(colGroup24)
        colGroup22.ChildGroups.Add(colGroup31)
        colGroup22.Name = "group22"
        colGroup22.ReportItem = Me.TextBox796
        colGroup37.Name = "group37"
        colGroup37.ReportItem = Me.TextBox797
        colGroup43.Name = "group43"
        colGroup43.ReportItem = Me.TextBox798
        colGroup34.ChildGroups.Add(colGroup37)
        colGroup34.ChildGroups.Add(colGroup43)
        colGroup34.Name = "group34"
        colGroup34.ReportItem = Me.TextBox799
        colGroup32.Name = "group32"
        colGroup32.ReportItem = Me.TextBox800
        colGroup44.Name = "group44"
        colGroup44.ReportItem = Me.TextBox801
        colGroup28.ChildGroups.Add(colGroup32)
        colGroup28.ChildGroups.Add(colGroup44)
        colGroup28.Name = "group28"
        colGroup28.ReportItem = Me.TextBox802
        colGroup51.Name = "group51"
        colGroup51.ReportItem = Me.TextBox803
        colGroup57.Name = "group57"
        colGroup57.ReportItem = Me.TextBox804
        colGroup50.ChildGroups.Add(colGroup51)
        colGroup50.ChildGroups.Add(colGroup57)
        colGroup50.Name = "group50"
        colGroup50.ReportItem = Me.TextBox805
        colGroup21.ChildGroups.Add(colGroup22)
        colGroup21.ChildGroups.Add(colGroup34)
        colGroup21.ChildGroups.Add(colGroup28)
        colGroup21.ChildGroups.Add(colGroup50)
        colGroup21.Name = "group21"
        colGroup21.ReportItem = Me.TextBox806
        colGroup48.Name = "group48"
        colGroup48.ReportItem = Me.TextBox807
        colGroup58.Name = "group58"
        colGroup58.ReportItem = Me.TextBox808
        colGroup40.ChildGroups.Add(colGroup48)
        colGroup40.ChildGroups.Add(colGroup58)
        colGroup40.Name = "group40"
        colGroup40.ReportItem = Me.TextBox809
        colGroup61.Name = "group61"
        colGroup61.ReportItem = Me.TextBox810
        colGroup64.Name = "group64"
        colGroup64.ReportItem = Me.TextBox811
        colGroup60.ChildGroups.Add(colGroup61)
        colGroup60.ChildGroups.Add(colGroup64)
        colGroup60.Name = "group60"
        colGroup60.ReportItem = Me.TextBox812
        colGroup59.Name = "group59"
        colGroup59.ReportItem = Me.TextBox813
        colGroup65.Name = "group65"
        colGroup65.ReportItem = Me.TextBox814
        colGroup56.ChildGroups.Add(colGroup59)
        colGroup56.ChildGroups.Add(colGroup65)
        colGroup56.Name = "group56"
        colGroup56.ReportItem = Me.TextBox815
        colGroup68.Name = "group68"
        colGroup68.ReportItem = Me.TextBox816
        colGroup71.Name = "group71"
        colGroup71.ReportItem = Me.TextBox817
        colGroup67.ChildGroups.Add(colGroup68)
        colGroup67.ChildGroups.Add(colGroup71)
        colGroup67.Name = "group67"
        colGroup67.ReportItem = Me.TextBox818
        colGroup38.ChildGroups.Add(colGroup40)
        colGroup38.ChildGroups.Add(colGroup60)
        colGroup38.ChildGroups.Add(colGroup56)
        colGroup38.ChildGroups.Add(colGroup67)
        colGroup38.Name = "group38"
        colGroup38.ReportItem = Me.TextBox819
        colGroup232.Name = "group232"
        colGroup232.ReportItem = Me.TextBox820
        Me.Table6.ColumnGroups.Add(colTableGroup)
        Me.Table6.ColumnGroups.Add(colTableGroup1)
        Me.Table6.ColumnGroups.Add(colTableGroup2)
        Me.Table6.ColumnGroups.Add(colGroup15)
        Me.Table6.ColumnGroups.Add(colGroup160)
        Me.Table6.ColumnGroups.Add(colGroup196)
        Me.Table6.ColumnGroups.Add(colGroup21)
        Me.Table6.ColumnGroups.Add(colGroup38)
        Me.Table6.ColumnGroups.Add(colGroup232)
        Me.Table6.ColumnHeadersPrintOnEveryPage = True
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox649, Me.TextBox663, Me.TextBox677, Me.TextBox691, Me.TextBox693, Me.TextBox694, Me.TextBox695, Me.TextBox696, Me.TextBox697, Me.TextBox698, Me.TextBox699, Me.TextBox700, Me.TextBox701, Me.TextBox702, Me.TextBox703, Me.TextBox704, Me.TextBox705, Me.TextBox706, Me.TextBox707, Me.TextBox708, Me.TextBox709, Me.TextBox710, Me.TextBox711, Me.TextBox712, Me.TextBox713, Me.TextBox714, Me.TextBox715, Me.TextBox716, Me.TextBox717, Me.TextBox718, Me.TextBox719, Me.TextBox720, Me.TextBox721, Me.TextBox722, Me.TextBox723, Me.TextBox724, Me.TextBox725, Me.TextBox726, Me.TextBox727, Me.TextBox728, Me.TextBox729, Me.TextBox730, Me.TextBox731, Me.TextBox732, Me.TextBox733, Me.TextBox734, Me.TextBox735, Me.TextBox736, Me.TextBox737, Me.TextBox738, Me.TextBox739, Me.TextBox740, Me.TextBox741, Me.TextBox754, Me.TextBox744, Me.TextBox742, Me.TextBox743, Me.TextBox747, Me.TextBox745, Me.TextBox746, Me.TextBox750, Me.TextBox748, Me.TextBox749, Me.TextBox753, Me.TextBox751, Me.TextBox752, Me.TextBox767, Me.TextBox757, Me.TextBox755, Me.TextBox756, Me.TextBox760, Me.TextBox758, Me.TextBox759, Me.TextBox763, Me.TextBox761, Me.TextBox762, Me.TextBox766, Me.TextBox764, Me.TextBox765, Me.TextBox780, Me.TextBox770, Me.TextBox768, Me.TextBox769, Me.TextBox773, Me.TextBox771, Me.TextBox772, Me.TextBox776, Me.TextBox774, Me.TextBox775, Me.TextBox779, Me.TextBox777, Me.TextBox778, Me.TextBox793, Me.TextBox783, Me.TextBox781, Me.TextBox782, Me.TextBox786, Me.TextBox784, Me.TextBox785, Me.TextBox789, Me.TextBox787, Me.TextBox788, Me.TextBox792, Me.TextBox790, Me.TextBox791, Me.TextBox806, Me.TextBox796, Me.TextBox794, Me.TextBox795, Me.TextBox799, Me.TextBox797, Me.TextBox798, Me.TextBox802, Me.TextBox800, Me.TextBox801, Me.TextBox805, Me.TextBox803, Me.TextBox804, Me.TextBox819, Me.TextBox809, Me.TextBox807, Me.TextBox808, Me.TextBox812, Me.TextBox810, Me.TextBox811, Me.TextBox815, Me.TextBox813, Me.TextBox814, Me.TextBox818, Me.TextBox816, Me.TextBox817, Me.TextBox820})
        Me.Table6.KeepTogether = False
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.971936378860846E-05R))
        Me.Table6.Name = "Table6"
        rowDetailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        rowDetailTableGroup.Name = "detailTableGroup"
        Me.Table6.RowGroups.Add(rowDetailTableGroup)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.681289672851562R), Telerik.Reporting.Drawing.Unit.Cm(1.7062954902648926R))
        Me.Table6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox649
        '
        evenRowRule.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        evenRowRule.Style.BackgroundColor = System.Drawing.Color.Empty
        evenRowRule.Style.Color = System.Drawing.Color.Navy
        firstRowRule.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        firstRowRule.Style.BorderColor.Top = System.Drawing.Color.Silver
        firstRowRule.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox649.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {evenRowRule, firstRowRule})
        Me.TextBox649.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox649.KeepTogether = False
        Me.TextBox649.Name = "TextBox649"
        Me.TextBox649.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5034637451171875R), Telerik.Reporting.Drawing.Unit.Cm(0.40569445490837097R))
    End Sub

End Class
End Namespace
