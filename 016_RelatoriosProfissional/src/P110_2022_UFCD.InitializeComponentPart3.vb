Partial Public Class P110_2022_UFCD
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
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
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= ReportItem.Parent.Parent.DataObject.Modulo15"
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.66770881414413452R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox79})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        Me.groupFooterSection.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.groupFooterSection.Style.Visible = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.26770895719528198R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.29999983310699463R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Value = " CF - Classificação Final da UFCD/Módulo; Flt - Faltas; EF/RF - Excluído/Retido po" & _
    "r Faltas; MT - Mudou de Turma; TR - Transferido; AM - Anulou Matrícula; NI - Não" & _
    " Inscrito"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.26770895719528198R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.30000028014183044R))
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Font.Name = "Arial"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "Observações:"
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PageBreak = Telerik.Reporting.PageBreak.None
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Dados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(10.527911186218262R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6500002145767212R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6500002145767212R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.65000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6500002145767212R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.65000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.65000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.65000015497207642R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999985694885254R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999985694885254R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.64999955892562866R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox127)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox41)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox128)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox147)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox134)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox133)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox141)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox136)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox138)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox140)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox61)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox229
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.TextBox4
        TableGroup5.Name = "group2"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "group71"
        TableGroup4.ReportItem = Me.TextBox126
        TableGroup7.Name = "group1"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "group72"
        TableGroup6.ReportItem = Me.TextBox77
        TableGroup9.Name = "group117"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "group70"
        TableGroup8.ReportItem = Me.TextBox76
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup6)
        TableGroup3.ChildGroups.Add(TableGroup8)
        TableGroup3.Name = "tableGroup2"
        TableGroup3.ReportItem = Me.TextBox273
        TableGroup12.Name = "group4"
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "group73"
        TableGroup11.ReportItem = Me.TextBox80
        TableGroup14.Name = "group118"
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.Name = "group68"
        TableGroup13.ReportItem = Me.TextBox129
        TableGroup16.Name = "group6"
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.Name = "group74"
        TableGroup15.ReportItem = Me.TextBox81
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup13)
        TableGroup10.ChildGroups.Add(TableGroup15)
        TableGroup10.Name = "group3"
        TableGroup10.ReportItem = Me.TextBox9
        TableGroup19.Name = "group8"
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "group75"
        TableGroup18.ReportItem = Me.TextBox82
        TableGroup21.Name = "group120"
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "group119"
        TableGroup20.ReportItem = Me.TextBox135
        TableGroup23.Name = "group10"
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "group76"
        TableGroup22.ReportItem = Me.TextBox83
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.ChildGroups.Add(TableGroup20)
        TableGroup17.ChildGroups.Add(TableGroup22)
        TableGroup17.Name = "group7"
        TableGroup17.ReportItem = Me.TextBox7
        TableGroup26.Name = "group12"
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup25.Name = "group77"
        TableGroup25.ReportItem = Me.TextBox84
        TableGroup28.Name = "group122"
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "group121"
        TableGroup27.ReportItem = Me.TextBox74
        TableGroup30.Name = "group14"
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.Name = "group78"
        TableGroup29.ReportItem = Me.TextBox85
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.ChildGroups.Add(TableGroup27)
        TableGroup24.ChildGroups.Add(TableGroup29)
        TableGroup24.Name = "group11"
        TableGroup24.ReportItem = Me.TextBox15
        TableGroup33.Name = "group16"
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.Name = "group79"
        TableGroup32.ReportItem = Me.TextBox86
        TableGroup35.Name = "group124"
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.Name = "group123"
        TableGroup34.ReportItem = Me.TextBox131
        TableGroup37.Name = "group18"
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.Name = "group80"
        TableGroup36.ReportItem = Me.TextBox87
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.ChildGroups.Add(TableGroup34)
        TableGroup31.ChildGroups.Add(TableGroup36)
        TableGroup31.Name = "group15"
        TableGroup31.ReportItem = Me.TextBox19
        TableGroup40.Name = "group20"
        TableGroup39.ChildGroups.Add(TableGroup40)
        TableGroup39.Name = "group81"
        TableGroup39.ReportItem = Me.TextBox88
        TableGroup42.Name = "group126"
        TableGroup41.ChildGroups.Add(TableGroup42)
        TableGroup41.Name = "group125"
        TableGroup41.ReportItem = Me.TextBox146
        TableGroup44.Name = "group22"
        TableGroup43.ChildGroups.Add(TableGroup44)
        TableGroup43.Name = "group82"
        TableGroup43.ReportItem = Me.TextBox89
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.ChildGroups.Add(TableGroup41)
        TableGroup38.ChildGroups.Add(TableGroup43)
        TableGroup38.Name = "group19"
        TableGroup38.ReportItem = Me.TextBox23
        TableGroup47.Name = "group24"
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup46.Name = "group83"
        TableGroup46.ReportItem = Me.TextBox90
        TableGroup49.Name = "group128"
        TableGroup48.ChildGroups.Add(TableGroup49)
        TableGroup48.Name = "group127"
        TableGroup48.ReportItem = Me.TextBox132
        TableGroup51.Name = "group26"
        TableGroup50.ChildGroups.Add(TableGroup51)
        TableGroup50.Name = "group84"
        TableGroup50.ReportItem = Me.TextBox91
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup45.ChildGroups.Add(TableGroup48)
        TableGroup45.ChildGroups.Add(TableGroup50)
        TableGroup45.Name = "group23"
        TableGroup45.ReportItem = Me.TextBox27
        TableGroup54.Name = "group9"
        TableGroup53.ChildGroups.Add(TableGroup54)
        TableGroup53.Name = "group85"
        TableGroup53.ReportItem = Me.TextBox92
        TableGroup56.Name = "group130"
        TableGroup55.ChildGroups.Add(TableGroup56)
        TableGroup55.Name = "group129"
        TableGroup55.ReportItem = Me.TextBox137
        TableGroup58.Name = "group17"
        TableGroup57.ChildGroups.Add(TableGroup58)
        TableGroup57.Name = "group86"
        TableGroup57.ReportItem = Me.TextBox93
        TableGroup52.ChildGroups.Add(TableGroup53)
        TableGroup52.ChildGroups.Add(TableGroup55)
        TableGroup52.ChildGroups.Add(TableGroup57)
        TableGroup52.Name = "group5"
        TableGroup52.ReportItem = Me.TextBox31
        TableGroup61.Name = "group25"
        TableGroup60.ChildGroups.Add(TableGroup61)
        TableGroup60.Name = "group87"
        TableGroup60.ReportItem = Me.TextBox94
        TableGroup63.Name = "group132"
        TableGroup62.ChildGroups.Add(TableGroup63)
        TableGroup62.Name = "group131"
        TableGroup62.ReportItem = Me.TextBox139
        TableGroup65.Name = "group28"
        TableGroup64.ChildGroups.Add(TableGroup65)
        TableGroup64.Name = "group88"
        TableGroup64.ReportItem = Me.TextBox95
        TableGroup59.ChildGroups.Add(TableGroup60)
        TableGroup59.ChildGroups.Add(TableGroup62)
        TableGroup59.ChildGroups.Add(TableGroup64)
        TableGroup59.Name = "group21"
        TableGroup59.ReportItem = Me.TextBox13
        TableGroup68.Name = "group30"
        TableGroup67.ChildGroups.Add(TableGroup68)
        TableGroup67.Name = "group89"
        TableGroup67.ReportItem = Me.TextBox96
        TableGroup70.Name = "group49"
        TableGroup69.ChildGroups.Add(TableGroup70)
        TableGroup69.Name = "group46"
        TableGroup69.ReportItem = Me.TextBox60
        TableGroup72.Name = "group32"
        TableGroup71.ChildGroups.Add(TableGroup72)
        TableGroup71.Name = "group90"
        TableGroup71.ReportItem = Me.TextBox97
        TableGroup66.ChildGroups.Add(TableGroup67)
        TableGroup66.ChildGroups.Add(TableGroup69)
        TableGroup66.ChildGroups.Add(TableGroup71)
        TableGroup66.Name = "group29"
        TableGroup66.ReportItem = Me.TextBox29
        TableGroup75.Name = "group34"
        TableGroup74.ChildGroups.Add(TableGroup75)
        TableGroup74.Name = "group91"
        TableGroup74.ReportItem = Me.TextBox98
        TableGroup77.Name = "group51"
        TableGroup76.ChildGroups.Add(TableGroup77)
        TableGroup76.Name = "group50"
        TableGroup76.ReportItem = Me.TextBox42
        TableGroup79.Name = "group36"
        TableGroup78.ChildGroups.Add(TableGroup79)
        TableGroup78.Name = "group92"
        TableGroup78.ReportItem = Me.TextBox99
        TableGroup73.ChildGroups.Add(TableGroup74)
        TableGroup73.ChildGroups.Add(TableGroup76)
        TableGroup73.ChildGroups.Add(TableGroup78)
        TableGroup73.Name = "group33"
        TableGroup73.ReportItem = Me.TextBox37
        TableGroup82.Name = "group38"
        TableGroup81.ChildGroups.Add(TableGroup82)
        TableGroup81.Name = "group93"
        TableGroup81.ReportItem = Me.TextBox100
        TableGroup84.Name = "group53"
        TableGroup83.ChildGroups.Add(TableGroup84)
        TableGroup83.Name = "group52"
        TableGroup83.ReportItem = Me.TextBox56
        TableGroup86.Name = "group40"
        TableGroup85.ChildGroups.Add(TableGroup86)
        TableGroup85.Name = "group94"
        TableGroup85.ReportItem = Me.TextBox101
        TableGroup80.ChildGroups.Add(TableGroup81)
        TableGroup80.ChildGroups.Add(TableGroup83)
        TableGroup80.ChildGroups.Add(TableGroup85)
        TableGroup80.Name = "group37"
        TableGroup80.ReportItem = Me.TextBox44
        TableGroup89.Name = "group27"
        TableGroup88.ChildGroups.Add(TableGroup89)
        TableGroup88.Name = "group95"
        TableGroup88.ReportItem = Me.TextBox102
        TableGroup91.Name = "group55"
        TableGroup90.ChildGroups.Add(TableGroup91)
        TableGroup90.Name = "group54"
        TableGroup90.ReportItem = Me.TextBox52
        TableGroup93.Name = "group35"
        TableGroup92.ChildGroups.Add(TableGroup93)
        TableGroup92.Name = "group96"
        TableGroup92.ReportItem = Me.TextBox103
        TableGroup87.ChildGroups.Add(TableGroup88)
        TableGroup87.ChildGroups.Add(TableGroup90)
        TableGroup87.ChildGroups.Add(TableGroup92)
        TableGroup87.Name = "group13"
        TableGroup87.ReportItem = Me.TextBox48
        TableGroup96.Name = "group41"
        TableGroup95.ChildGroups.Add(TableGroup96)
        TableGroup95.Name = "group97"
        TableGroup95.ReportItem = Me.TextBox104
        TableGroup98.Name = "group57"
        TableGroup97.ChildGroups.Add(TableGroup98)
        TableGroup97.Name = "group56"
        TableGroup97.ReportItem = Me.TextBox54
        TableGroup100.Name = "group43"
        TableGroup99.ChildGroups.Add(TableGroup100)
        TableGroup99.Name = "group98"
        TableGroup99.ReportItem = Me.TextBox105
        TableGroup94.ChildGroups.Add(TableGroup95)
        TableGroup94.ChildGroups.Add(TableGroup97)
        TableGroup94.ChildGroups.Add(TableGroup99)
        TableGroup94.Name = "group39"
        TableGroup94.ReportItem = Me.TextBox21
        TableGroup103.Name = "group45"
        TableGroup102.ChildGroups.Add(TableGroup103)
        TableGroup102.Name = "group99"
        TableGroup102.ReportItem = Me.TextBox106
        TableGroup105.Name = "group59"
        TableGroup104.ChildGroups.Add(TableGroup105)
        TableGroup104.Name = "group58"
        TableGroup104.ReportItem = Me.TextBox55
        TableGroup107.Name = "group47"
        TableGroup106.ChildGroups.Add(TableGroup107)
        TableGroup106.Name = "group100"
        TableGroup106.ReportItem = Me.TextBox107
        TableGroup101.ChildGroups.Add(TableGroup102)
        TableGroup101.ChildGroups.Add(TableGroup104)
        TableGroup101.ChildGroups.Add(TableGroup106)
        TableGroup101.Name = "group44"
        TableGroup101.ReportItem = Me.TextBox50
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup17)
        Me.Table1.ColumnGroups.Add(TableGroup24)
        Me.Table1.ColumnGroups.Add(TableGroup31)
        Me.Table1.ColumnGroups.Add(TableGroup38)
        Me.Table1.ColumnGroups.Add(TableGroup45)
        Me.Table1.ColumnGroups.Add(TableGroup52)
        Me.Table1.ColumnGroups.Add(TableGroup59)
        Me.Table1.ColumnGroups.Add(TableGroup66)
        Me.Table1.ColumnGroups.Add(TableGroup73)
        Me.Table1.ColumnGroups.Add(TableGroup80)
        Me.Table1.ColumnGroups.Add(TableGroup87)
        Me.Table1.ColumnGroups.Add(TableGroup94)
        Me.Table1.ColumnGroups.Add(TableGroup101)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox6, Me.TextBox125, Me.TextBox127, Me.TextBox10, Me.TextBox12, Me.TextBox16, Me.TextBox20, Me.TextBox24, Me.TextBox28, Me.TextBox32, Me.TextBox17, Me.TextBox33, Me.TextBox41, Me.TextBox45, Me.TextBox49, Me.TextBox35, Me.TextBox128, Me.TextBox11, Me.TextBox14, Me.TextBox18, Me.TextBox22, Me.TextBox26, Me.TextBox30, Me.TextBox34, Me.TextBox25, Me.TextBox36, Me.TextBox43, Me.TextBox47, Me.TextBox51, Me.TextBox46, Me.TextBox124, Me.TextBox147, Me.TextBox134, Me.TextBox133, Me.TextBox78, Me.TextBox130, Me.TextBox141, Me.TextBox136, Me.TextBox138, Me.TextBox140, Me.TextBox58, Me.TextBox53, Me.TextBox57, Me.TextBox63, Me.TextBox59, Me.TextBox61, Me.TextBox229, Me.TextBox4, Me.TextBox273, Me.TextBox126, Me.TextBox77, Me.TextBox76, Me.TextBox9, Me.TextBox80, Me.TextBox129, Me.TextBox81, Me.TextBox7, Me.TextBox82, Me.TextBox135, Me.TextBox83, Me.TextBox15, Me.TextBox84, Me.TextBox74, Me.TextBox85, Me.TextBox19, Me.TextBox86, Me.TextBox131, Me.TextBox87, Me.TextBox23, Me.TextBox88, Me.TextBox146, Me.TextBox89, Me.TextBox27, Me.TextBox90, Me.TextBox132, Me.TextBox91, Me.TextBox31, Me.TextBox92, Me.TextBox137, Me.TextBox93, Me.TextBox13, Me.TextBox94, Me.TextBox139, Me.TextBox95, Me.TextBox29, Me.TextBox96, Me.TextBox60, Me.TextBox97, Me.TextBox37, Me.TextBox98, Me.TextBox42, Me.TextBox99, Me.TextBox44, Me.TextBox100, Me.TextBox56, Me.TextBox101, Me.TextBox48, Me.TextBox102, Me.TextBox52, Me.TextBox103, Me.TextBox21, Me.TextBox104, Me.TextBox54, Me.TextBox105, Me.TextBox50, Me.TextBox106, Me.TextBox55, Me.TextBox107})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup108.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup108.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup108)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40.97789764404297R), Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R))
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000004053115845R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.Numero"
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.527911186218262R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "=Fields.Nome"
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox125.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "=Fields.CF1"
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox127.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999991655349731R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R))
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
    End Sub
End Class
