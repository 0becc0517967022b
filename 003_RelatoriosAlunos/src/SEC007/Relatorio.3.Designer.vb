Namespace Relatorios.Alunos.SEC007
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Private Sub InitializeComponentPart5()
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
            Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            '
            'TextBox200
            '
            Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7716755867004395R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox200.StyleName = ""
            '
            'TextBox145
            '
            Me.TextBox145.Name = "TextBox145"
            Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox145.StyleName = ""
            '
            'TextBox149
            '
            Me.TextBox149.Name = "TextBox149"
            Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox149.StyleName = ""
            '
            'TextBox153
            '
            Me.TextBox153.Name = "TextBox153"
            Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox153.StyleName = ""
            '
            'TextBox158
            '
            Me.TextBox158.Name = "TextBox158"
            Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39355820417404175R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox158.StyleName = ""
            '
            'TextBox160
            '
            Me.TextBox160.Name = "TextBox160"
            Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9387472867965698R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox160.StyleName = ""
            '
            'TextBox65
            '
            Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R))
            Me.TextBox65.Name = "TextBox65"
            Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            Me.TextBox65.Style.Color = System.Drawing.Color.Gray
            Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox65.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
            '
            'GroupHeaderSection1
            '
            Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
            Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
            '
            'pageHeaderSection1
            '
            Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
            Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.TextBox1, Me.Shape2, Me.Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda})
            Me.pageHeaderSection1.Name = "pageHeaderSection1"
            '
            'pbLogoCentral
            '
            Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.pbLogoCentral.Name = "pbLogoCentral"
            Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.None
            '
            'TextBox1
            '
            Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox1.Style.Color = System.Drawing.Color.Navy
            Me.TextBox1.Style.Font.Bold = True
            Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox1.Value = "= Fields.NomeEscola"
            '
            'Shape2
            '
            Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.630000114440918R))
            Me.Shape2.Name = "Shape2"
            Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
            Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
            Me.Shape2.Style.Color = System.Drawing.Color.Silver
            Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'Shape1
            '
            Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
            Me.Shape1.Name = "Shape1"
            Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
            Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
            Me.Shape1.Style.Color = System.Drawing.Color.Navy
            Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
            '
            'pbLogoDireita
            '
            Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.pbLogoDireita.Name = "pbLogoDireita"
            Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'pbLogoEsquerda
            '
            Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
            Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'detail
            '
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R)
            Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table4, Me.TextBox107})
            Me.detail.KeepTogether = False
            Me.detail.Name = "detail"
            '
            'Table1
            '
            Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.992125511169434R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(71.55706024169922R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996062755584717R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.991856575012207R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.991856575012207R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.996067523956299R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.404953479766846R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.83511734008789R)))
            Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
            Me.Table1.Body.SetCellContent(0, 2, Me.TextBox11)
            Me.Table1.Body.SetCellContent(0, 10, Me.TextBox12)
            Me.Table1.Body.SetCellContent(0, 11, Me.TextBox15)
            Me.Table1.Body.SetCellContent(0, 12, Me.TextBox16)
            Me.Table1.Body.SetCellContent(0, 13, Me.TextBox17)
            Me.Table1.Body.SetCellContent(0, 14, Me.TextBox18)
            Me.Table1.Body.SetCellContent(0, 15, Me.TextBox19)
            Me.Table1.Body.SetCellContent(0, 18, Me.TextBox20)
            Me.Table1.Body.SetCellContent(0, 21, Me.TextBox21)
            Me.Table1.Body.SetCellContent(0, 0, Me.TextBox22)
            Me.Table1.Body.SetCellContent(0, 1, Me.TextBox23)
            Me.Table1.Body.SetCellContent(0, 19, Me.TextBox24)
            Me.Table1.Body.SetCellContent(0, 16, Me.TextBox25)
            Me.Table1.Body.SetCellContent(0, 17, Me.TextBox26)
            Me.Table1.Body.SetCellContent(0, 3, Me.TextBox29)
            Me.Table1.Body.SetCellContent(0, 4, Me.TextBox30)
            Me.Table1.Body.SetCellContent(0, 5, Me.TextBox31)
            Me.Table1.Body.SetCellContent(0, 6, Me.TextBox32)
            Me.Table1.Body.SetCellContent(0, 7, Me.TextBox33)
            Me.Table1.Body.SetCellContent(0, 8, Me.TextBox34)
            Me.Table1.Body.SetCellContent(0, 9, Me.TextBox35)
            Me.Table1.Body.SetCellContent(0, 20, Me.TextBox125)
            tableGroup1.ReportItem = Me.TextBox37
            tableGroup2.ReportItem = Me.TextBox38
            tableGroup3.ReportItem = Me.TextBox132
            tableGroup4.Name = "Group1"
            tableGroup4.ReportItem = Me.TextBox50
            tableGroup5.Name = "Group2"
            tableGroup5.ReportItem = Me.TextBox139
            tableGroup6.Name = "Group3"
            tableGroup6.ReportItem = Me.TextBox140
            tableGroup7.Name = "Group4"
            tableGroup7.ReportItem = Me.TextBox42
            tableGroup8.Name = "Group5"
            tableGroup8.ReportItem = Me.TextBox44
            tableGroup9.Name = "Group6"
            tableGroup9.ReportItem = Me.TextBox45
            tableGroup10.Name = "Group7"
            tableGroup10.ReportItem = Me.TextBox141
            tableGroup11.Name = "Group8"
            tableGroup11.ReportItem = Me.TextBox47
            tableGroup12.Name = "Group9"
            tableGroup12.ReportItem = Me.TextBox48
            tableGroup13.Name = "Group10"
            tableGroup13.ReportItem = Me.TextBox51
            tableGroup14.Name = "Group11"
            tableGroup14.ReportItem = Me.TextBox39
            tableGroup15.Name = "Group12"
            tableGroup15.ReportItem = Me.TextBox40
            tableGroup16.Name = "Group13"
            tableGroup16.ReportItem = Me.TextBox41
            tableGroup17.Name = "Group15"
            tableGroup17.ReportItem = Me.TextBox43
            tableGroup18.Name = "Group16"
            tableGroup18.ReportItem = Me.TextBox46
            tableGroup19.Name = "Group18"
            tableGroup19.ReportItem = Me.TextBox36
            tableGroup20.Name = "Group14"
            tableGroup20.ReportItem = Me.TextBox49
            tableGroup21.Name = "group1"
            tableGroup21.ReportItem = Me.TextBox146
            tableGroup22.Name = "Group19"
            tableGroup22.ReportItem = Me.TextBox134
            Me.Table1.ColumnGroups.Add(tableGroup1)
            Me.Table1.ColumnGroups.Add(tableGroup2)
            Me.Table1.ColumnGroups.Add(tableGroup3)
            Me.Table1.ColumnGroups.Add(tableGroup4)
            Me.Table1.ColumnGroups.Add(tableGroup5)
            Me.Table1.ColumnGroups.Add(tableGroup6)
            Me.Table1.ColumnGroups.Add(tableGroup7)
            Me.Table1.ColumnGroups.Add(tableGroup8)
            Me.Table1.ColumnGroups.Add(tableGroup9)
            Me.Table1.ColumnGroups.Add(tableGroup10)
            Me.Table1.ColumnGroups.Add(tableGroup11)
            Me.Table1.ColumnGroups.Add(tableGroup12)
            Me.Table1.ColumnGroups.Add(tableGroup13)
            Me.Table1.ColumnGroups.Add(tableGroup14)
            Me.Table1.ColumnGroups.Add(tableGroup15)
            Me.Table1.ColumnGroups.Add(tableGroup16)
            Me.Table1.ColumnGroups.Add(tableGroup17)
            Me.Table1.ColumnGroups.Add(tableGroup18)
            Me.Table1.ColumnGroups.Add(tableGroup19)
            Me.Table1.ColumnGroups.Add(tableGroup20)
            Me.Table1.ColumnGroups.Add(tableGroup21)
            Me.Table1.ColumnGroups.Add(tableGroup22)
            Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox12, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox125, Me.TextBox37, Me.TextBox38, Me.TextBox132, Me.TextBox50, Me.TextBox139, Me.TextBox140, Me.TextBox42, Me.TextBox44, Me.TextBox45, Me.TextBox141, Me.TextBox47, Me.TextBox48, Me.TextBox51, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox43, Me.TextBox46, Me.TextBox36, Me.TextBox49, Me.TextBox146, Me.TextBox134})
            Me.Table1.KeepTogether = False
            Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.07000000029802322R))
            Me.Table1.Name = "Table1"
            tableGroup23.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
            tableGroup23.Name = "DetailGroup"
            Me.Table1.RowGroups.Add(tableGroup23)
            Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.7100067138672R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
            Me.Table1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.Table1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox11
            '
            Me.TextBox11.CanGrow = False
            formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            formattingRule5.StopIfTrue = True
            formattingRule5.Style.Color = System.Drawing.Color.Navy
            formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox11.KeepTogether = False
            Me.TextBox11.Multiline = False
            Me.TextBox11.Name = "TextBox11"
            Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960625171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox11.Value = "= Fields.Idade"
            '
            'TextBox12
            '
            Me.TextBox12.CanGrow = False
            Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox12.KeepTogether = False
            Me.TextBox12.Multiline = False
            Me.TextBox12.Name = "TextBox12"
            Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox12.StyleName = ""
            Me.TextBox12.Value = "=Fields.Disc8"
            '
            'TextBox15
            '
            Me.TextBox15.CanGrow = False
            Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox15.KeepTogether = False
            Me.TextBox15.Multiline = False
            Me.TextBox15.Name = "TextBox15"
            Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox15.StyleName = ""
            Me.TextBox15.Value = "=Fields.Disc9"
            '
            'TextBox16
            '
            Me.TextBox16.CanGrow = False
            Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox16.KeepTogether = False
            Me.TextBox16.Multiline = False
            Me.TextBox16.Name = "TextBox16"
            Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox16.StyleName = ""
            Me.TextBox16.Value = "=Fields.Disc10"
            '
            'TextBox17
            '
            Me.TextBox17.CanGrow = False
            Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox17.KeepTogether = False
            Me.TextBox17.Multiline = False
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.StyleName = ""
            Me.TextBox17.Value = "=Fields.Disc11"
            '
            'TextBox18
            '
            Me.TextBox18.CanGrow = False
            Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox18.KeepTogether = False
            Me.TextBox18.Multiline = False
            Me.TextBox18.Name = "TextBox18"
            Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox18.StyleName = ""
            Me.TextBox18.Value = "=Fields.Disc12"
            '
            'TextBox19
            '
            Me.TextBox19.CanGrow = False
            Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox19.KeepTogether = False
            Me.TextBox19.Multiline = False
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.StyleName = ""
            Me.TextBox19.Value = "=Fields.Disc13"
            '
            'TextBox20
            '
            Me.TextBox20.CanGrow = False
            Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox20.KeepTogether = False
            Me.TextBox20.Multiline = False
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox20.StyleName = ""
            Me.TextBox20.Value = "=Fields.Repetente"
            '
            'TextBox21
            '
            Me.TextBox21.CanGrow = False
            Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox21.KeepTogether = False
            Me.TextBox21.Multiline = False
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1835116147994995R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox21.StyleName = ""
            Me.TextBox21.Value = "=Fields.Num_Proc"
            '
            'TextBox22
            '
            Me.TextBox22.CanGrow = False
            Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox22.KeepTogether = False
            Me.TextBox22.Multiline = False
            Me.TextBox22.Name = "TextBox22"
            Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9992124438285828R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox22.Value = "= Fields.Num_Matric"
            '
            'TextBox23
            '
            Me.TextBox23.CanGrow = False
            Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox23.KeepTogether = False
            Me.TextBox23.Multiline = False
            Me.TextBox23.Name = "TextBox23"
            Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.155704498291016R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox23.Value = "= Fields.Nome"
            '
            'TextBox24
            '
            Me.TextBox24.CanGrow = False
            Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox24.KeepTogether = False
            Me.TextBox24.Multiline = False
            Me.TextBox24.Name = "TextBox24"
            Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox24.StyleName = ""
            Me.TextBox24.Value = "= Fields.ASE"
            '
            'TextBox25
            '
            Me.TextBox25.CanGrow = False
            Me.TextBox25.Multiline = False
            Me.TextBox25.Name = "TextBox25"
            Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.499185711145401R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox25.StyleName = ""
            Me.TextBox25.Value = "=Fields.Disc14"
            '
            'TextBox26
            '
            Me.TextBox26.CanGrow = False
            Me.TextBox26.Multiline = False
            Me.TextBox26.Name = "TextBox26"
            Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.499185711145401R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox26.StyleName = ""
            Me.TextBox26.Value = "=Fields.Disc15"
            '
            'TextBox29
            '
            Me.TextBox29.CanGrow = False
            formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            formattingRule6.StopIfTrue = True
            formattingRule6.Style.Color = System.Drawing.Color.Navy
            formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            formattingRule7.StopIfTrue = True
            formattingRule7.Style.Color = System.Drawing.Color.Navy
            formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6, formattingRule7})
            Me.TextBox29.KeepTogether = False
            Me.TextBox29.Multiline = False
            Me.TextBox29.Name = "TextBox29"
            Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49960657954216003R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
            Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox29.StyleName = ""
            Me.TextBox29.Value = "=Fields.Disc1"
            '
            'TextBox30
            '
            Me.TextBox30.CanGrow = False
        End Sub
    End Class
End Namespace
