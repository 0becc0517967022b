Namespace Relatorios.Alunos
Partial Public Class EB030a
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim formattingRule135 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim formattingRule136 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule137 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule138 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule139 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule140 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule141 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule142 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule143 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule144 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule145 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox159
        '
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox159.StyleName = ""
        '
        'TextBox160
        '
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox160.StyleName = ""
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox161.StyleName = ""
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox162.StyleName = ""
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox163.StyleName = ""
        '
        'TextBox164
        '
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8233333826065063R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox164.StyleName = ""
        '
        'TextBox165
        '
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox165.StyleName = ""
        '
        'TextBox166
        '
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.371000051498413R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox166.StyleName = ""
        '
        'TextBox197
        '
        Me.TextBox197.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(2.9999992847442627R))
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox197.Style.Color = System.Drawing.Color.Gray
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox197.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        '
        'formattingRule135
        '
        formattingRule135.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraAssinatura", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule135.Style.Visible = False
        Me.txtDiretor2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule135})
        Me.txtDiretor2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.txtDiretor2.Name = "txtDiretor2"
        Me.txtDiretor2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.627306938171387R), Telerik.Reporting.Drawing.Unit.Cm(0.4001992344856262R))
        Me.txtDiretor2.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.txtDiretor2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDiretor2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDiretor2.Style.Color = System.Drawing.Color.Gray
        Me.txtDiretor2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDiretor2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDiretor2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtDiretor2.Value = ""
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape1, Me.Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.7322914600372314R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.367708206176758R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.Table1, Me.Table4, Me.Txtdiretor})
        Me.detail.Name = "detail"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.1677086353302R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Gray
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        '
        'Table1
        '
        Me.Table1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource")})
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999979019165039R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(65.0999984741211R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.173141002655029R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999523162842R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.705549240112305R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox38)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox44)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox45)
        tableGroup20.ReportItem = Me.TextBox46
        tableGroup21.ReportItem = Me.TextBox132
        tableGroup22.ReportItem = Me.TextBox97
        tableGroup23.Name = "Group1"
        tableGroup23.ReportItem = Me.txtDisc1
        tableGroup24.Name = "Group2"
        tableGroup24.ReportItem = Me.txtDisc2
        tableGroup25.Name = "Group3"
        tableGroup25.ReportItem = Me.txtDisc3
        tableGroup26.Name = "Group4"
        tableGroup26.ReportItem = Me.txtDisc4
        tableGroup27.Name = "Group5"
        tableGroup27.ReportItem = Me.txtDisc5
        tableGroup28.Name = "Group6"
        tableGroup28.ReportItem = Me.txtDisc6
        tableGroup29.Name = "Group7"
        tableGroup29.ReportItem = Me.txtDisc7
        tableGroup30.Name = "Group8"
        tableGroup30.ReportItem = Me.txtDisc8
        tableGroup31.Name = "Group9"
        tableGroup31.ReportItem = Me.txtDisc9
        tableGroup32.Name = "Group10"
        tableGroup32.ReportItem = Me.txtDisc10
        tableGroup33.Name = "Group11"
        tableGroup33.ReportItem = Me.txtDisc11
        tableGroup34.Name = "Group12"
        tableGroup34.ReportItem = Me.txtDisc12
        tableGroup35.Name = "Group13"
        tableGroup35.ReportItem = Me.txtDisc13
        tableGroup36.Name = "Group18"
        tableGroup36.ReportItem = Me.txtDisc14
        tableGroup37.Name = "Group14"
        tableGroup37.ReportItem = Me.txtDisc15
        tableGroup38.Name = "Group15"
        tableGroup38.ReportItem = Me.txtDisc16
        tableGroup39.Name = "Group17"
        tableGroup39.ReportItem = Me.txtDisc17
        tableGroup40.Name = "Group16"
        tableGroup40.ReportItem = Me.TextBox154
        tableGroup41.Name = "Group19"
        tableGroup41.ReportItem = Me.TextBox174
        Me.Table1.ColumnGroups.Add(tableGroup20)
        Me.Table1.ColumnGroups.Add(tableGroup21)
        Me.Table1.ColumnGroups.Add(tableGroup22)
        Me.Table1.ColumnGroups.Add(tableGroup23)
        Me.Table1.ColumnGroups.Add(tableGroup24)
        Me.Table1.ColumnGroups.Add(tableGroup25)
        Me.Table1.ColumnGroups.Add(tableGroup26)
        Me.Table1.ColumnGroups.Add(tableGroup27)
        Me.Table1.ColumnGroups.Add(tableGroup28)
        Me.Table1.ColumnGroups.Add(tableGroup29)
        Me.Table1.ColumnGroups.Add(tableGroup30)
        Me.Table1.ColumnGroups.Add(tableGroup31)
        Me.Table1.ColumnGroups.Add(tableGroup32)
        Me.Table1.ColumnGroups.Add(tableGroup33)
        Me.Table1.ColumnGroups.Add(tableGroup34)
        Me.Table1.ColumnGroups.Add(tableGroup35)
        Me.Table1.ColumnGroups.Add(tableGroup36)
        Me.Table1.ColumnGroups.Add(tableGroup37)
        Me.Table1.ColumnGroups.Add(tableGroup38)
        Me.Table1.ColumnGroups.Add(tableGroup39)
        Me.Table1.ColumnGroups.Add(tableGroup40)
        Me.Table1.ColumnGroups.Add(tableGroup41)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox35, Me.TextBox38, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox132, Me.TextBox97, Me.txtDisc1, Me.txtDisc2, Me.txtDisc3, Me.txtDisc4, Me.txtDisc5, Me.txtDisc6, Me.txtDisc7, Me.txtDisc8, Me.txtDisc9, Me.txtDisc10, Me.txtDisc11, Me.txtDisc12, Me.txtDisc13, Me.txtDisc14, Me.txtDisc15, Me.txtDisc16, Me.txtDisc17, Me.TextBox154, Me.TextBox174})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2002001404762268R))
        Me.Table1.Name = "Table1"
        tableGroup42.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup42.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(tableGroup42)
        Me.Table1.RowHeadersPrintOnEveryPage = True
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.97862243652344R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.Table1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        '
        'formattingRule136
        '
        formattingRule136.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule136.StopIfTrue = True
        formattingRule136.Style.Color = System.Drawing.Color.Navy
        formattingRule136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule136})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7173141241073608R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Idade"
        '
        'TextBox9
        '
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule136})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=Fields.Disc4"
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule136})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.37055504322052R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "=Fields.Num_Proc"
        '
        'TextBox11
        '
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule136})
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999980688095093R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Num_Matric"
        '
        'formattingRule137
        '
        formattingRule137.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule137.StopIfTrue = True
        formattingRule137.Style.Color = System.Drawing.Color.Navy
        formattingRule137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule137})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.510000705718994R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.Nome"
        '
        'TextBox14
        '
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule136})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "=Fields.Situacao"
        '
        'formattingRule138
        '
        formattingRule138.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule138.StopIfTrue = True
        formattingRule138.Style.Color = System.Drawing.Color.Navy
        formattingRule138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule138})
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "=Fields.Disc1"
        '
        'formattingRule139
        '
        formattingRule139.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule139.StopIfTrue = True
        formattingRule139.Style.Color = System.Drawing.Color.Navy
        formattingRule139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule139})
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "=Fields.Disc2"
        '
        'formattingRule140
        '
        formattingRule140.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule140.StopIfTrue = True
        formattingRule140.Style.Color = System.Drawing.Color.Navy
        formattingRule140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule140})
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "=Fields.Disc3"
        '
        'formattingRule141
        '
        formattingRule141.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule141.StopIfTrue = True
        formattingRule141.Style.Color = System.Drawing.Color.Navy
        formattingRule141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule141})
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "=Fields.Disc5"
        '
        'formattingRule142
        '
        formattingRule142.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule142.StopIfTrue = True
        formattingRule142.Style.Color = System.Drawing.Color.Navy
        formattingRule142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule142})
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999943375587463R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=Fields.Disc6"
        '
        'formattingRule143
        '
        formattingRule143.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule143.StopIfTrue = True
        formattingRule143.Style.Color = System.Drawing.Color.Navy
        formattingRule143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule143})
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "=Fields.Disc7"
        '
        'formattingRule144
        '
        formattingRule144.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule144.StopIfTrue = True
        formattingRule144.Style.Color = System.Drawing.Color.Navy
        formattingRule144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule144})
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=Fields.Disc8"
        '
        'formattingRule145
        '
        formattingRule145.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule145.StopIfTrue = True
        formattingRule145.Style.Color = System.Drawing.Color.Navy
        formattingRule145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule145})
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
    End Sub
End Class
End Namespace
