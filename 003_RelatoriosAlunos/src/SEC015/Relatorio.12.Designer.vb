Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart18()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim TableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup121 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup129 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup132 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup133 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup134 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup135 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.Color = System.Drawing.Color.Black
        Me.TextBox110.Style.Font.Name = "Arial"
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "= Fields.AV5"
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule4.Style.Visible = False
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.GroupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4, FormattingRule5})
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0594825744628906R)
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8587499260902405R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox492)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox493)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox494)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox495)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox496)
        Me.Table5.Body.SetCellContent(0, 49, Me.TextBox497)
        Me.Table5.Body.SetCellContent(0, 48, Me.TextBox498)
        Me.Table5.Body.SetCellContent(0, 47, Me.TextBox499)
        Me.Table5.Body.SetCellContent(0, 46, Me.TextBox500)
        Me.Table5.Body.SetCellContent(0, 45, Me.TextBox501)
        Me.Table5.Body.SetCellContent(0, 44, Me.TextBox502)
        Me.Table5.Body.SetCellContent(0, 43, Me.TextBox503)
        Me.Table5.Body.SetCellContent(0, 42, Me.TextBox504)
        Me.Table5.Body.SetCellContent(0, 41, Me.TextBox505)
        Me.Table5.Body.SetCellContent(0, 40, Me.TextBox506)
        Me.Table5.Body.SetCellContent(0, 39, Me.TextBox507)
        Me.Table5.Body.SetCellContent(0, 38, Me.TextBox508)
        Me.Table5.Body.SetCellContent(0, 37, Me.TextBox509)
        Me.Table5.Body.SetCellContent(0, 36, Me.TextBox510)
        Me.Table5.Body.SetCellContent(0, 35, Me.TextBox511)
        Me.Table5.Body.SetCellContent(0, 34, Me.TextBox512)
        Me.Table5.Body.SetCellContent(0, 33, Me.TextBox513)
        Me.Table5.Body.SetCellContent(0, 32, Me.TextBox514)
        Me.Table5.Body.SetCellContent(0, 31, Me.TextBox515)
        Me.Table5.Body.SetCellContent(0, 30, Me.TextBox516)
        Me.Table5.Body.SetCellContent(0, 29, Me.TextBox517)
        Me.Table5.Body.SetCellContent(0, 28, Me.TextBox518)
        Me.Table5.Body.SetCellContent(0, 27, Me.TextBox519)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox520)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox521)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox522)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox523)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox524)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox525)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox526)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox527)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox528)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox529)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox530)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox531)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox532)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox533)
        Me.Table5.Body.SetCellContent(0, 19, Me.TextBox534)
        Me.Table5.Body.SetCellContent(0, 20, Me.TextBox535)
        Me.Table5.Body.SetCellContent(0, 21, Me.TextBox536)
        Me.Table5.Body.SetCellContent(0, 22, Me.TextBox537)
        Me.Table5.Body.SetCellContent(0, 23, Me.TextBox538)
        Me.Table5.Body.SetCellContent(0, 24, Me.TextBox539)
        Me.Table5.Body.SetCellContent(0, 25, Me.TextBox540)
        Me.Table5.Body.SetCellContent(0, 26, Me.TextBox541)
        TableGroup70.ReportItem = Me.TextBox542
        TableGroup71.ReportItem = Me.TextBox543
        TableGroup74.Name = "Group6"
        TableGroup74.ReportItem = Me.TextBox544
        TableGroup75.Name = "Group4"
        TableGroup75.ReportItem = Me.TextBox545
        TableGroup76.Name = "Group8"
        TableGroup76.ReportItem = Me.TextBox546
        TableGroup77.Name = "Group11"
        TableGroup77.ReportItem = Me.TextBox547
        TableGroup78.Name = "Group14"
        TableGroup78.ReportItem = Me.TextBox548
        TableGroup73.ChildGroups.Add(TableGroup74)
        TableGroup73.ChildGroups.Add(TableGroup75)
        TableGroup73.ChildGroups.Add(TableGroup76)
        TableGroup73.ChildGroups.Add(TableGroup77)
        TableGroup73.ChildGroups.Add(TableGroup78)
        TableGroup73.Name = "Group3"
        TableGroup73.ReportItem = Me.TextBox549
        TableGroup72.ChildGroups.Add(TableGroup73)
        TableGroup72.ReportItem = Me.TextBox550
        TableGroup81.Name = "Group5"
        TableGroup81.ReportItem = Me.TextBox551
        TableGroup82.Name = "Group10"
        TableGroup82.ReportItem = Me.TextBox552
        TableGroup83.Name = "Group15"
        TableGroup83.ReportItem = Me.TextBox553
        TableGroup84.Name = "Group18"
        TableGroup84.ReportItem = Me.TextBox554
        TableGroup85.Name = "Group21"
        TableGroup85.ReportItem = Me.TextBox555
        TableGroup80.ChildGroups.Add(TableGroup81)
        TableGroup80.ChildGroups.Add(TableGroup82)
        TableGroup80.ChildGroups.Add(TableGroup83)
        TableGroup80.ChildGroups.Add(TableGroup84)
        TableGroup80.ChildGroups.Add(TableGroup85)
        TableGroup80.Name = "Group2"
        TableGroup80.ReportItem = Me.TextBox674
        TableGroup79.ChildGroups.Add(TableGroup80)
        TableGroup79.Name = "Group1"
        TableGroup79.ReportItem = Me.TextBox557
        TableGroup88.Name = "Group12"
        TableGroup88.ReportItem = Me.TextBox558
        TableGroup89.Name = "Group17"
        TableGroup89.ReportItem = Me.TextBox559
        TableGroup90.Name = "Group22"
        TableGroup90.ReportItem = Me.TextBox560
        TableGroup91.Name = "Group25"
        TableGroup91.ReportItem = Me.TextBox561
        TableGroup92.Name = "Group28"
        TableGroup92.ReportItem = Me.TextBox562
        TableGroup87.ChildGroups.Add(TableGroup88)
        TableGroup87.ChildGroups.Add(TableGroup89)
        TableGroup87.ChildGroups.Add(TableGroup90)
        TableGroup87.ChildGroups.Add(TableGroup91)
        TableGroup87.ChildGroups.Add(TableGroup92)
        TableGroup87.Name = "Group9"
        TableGroup87.ReportItem = Me.TextBox563
        TableGroup86.ChildGroups.Add(TableGroup87)
        TableGroup86.Name = "Group7"
        TableGroup86.ReportItem = Me.TextBox564
        TableGroup95.Name = "Group19"
        TableGroup95.ReportItem = Me.TextBox565
        TableGroup96.Name = "Group24"
        TableGroup96.ReportItem = Me.TextBox566
        TableGroup97.Name = "Group29"
        TableGroup97.ReportItem = Me.TextBox567
        TableGroup98.Name = "Group32"
        TableGroup98.ReportItem = Me.TextBox568
        TableGroup99.Name = "Group35"
        TableGroup99.ReportItem = Me.TextBox569
        TableGroup94.ChildGroups.Add(TableGroup95)
        TableGroup94.ChildGroups.Add(TableGroup96)
        TableGroup94.ChildGroups.Add(TableGroup97)
        TableGroup94.ChildGroups.Add(TableGroup98)
        TableGroup94.ChildGroups.Add(TableGroup99)
        TableGroup94.Name = "Group16"
        TableGroup94.ReportItem = Me.TextBox570
        TableGroup93.ChildGroups.Add(TableGroup94)
        TableGroup93.Name = "Group13"
        TableGroup93.ReportItem = Me.TextBox571
        TableGroup102.Name = "Group26"
        TableGroup102.ReportItem = Me.TextBox572
        TableGroup103.Name = "Group31"
        TableGroup103.ReportItem = Me.TextBox573
        TableGroup104.Name = "Group36"
        TableGroup104.ReportItem = Me.TextBox574
        TableGroup105.Name = "Group39"
        TableGroup105.ReportItem = Me.TextBox575
        TableGroup106.Name = "Group42"
        TableGroup106.ReportItem = Me.TextBox576
        TableGroup101.ChildGroups.Add(TableGroup102)
        TableGroup101.ChildGroups.Add(TableGroup103)
        TableGroup101.ChildGroups.Add(TableGroup104)
        TableGroup101.ChildGroups.Add(TableGroup105)
        TableGroup101.ChildGroups.Add(TableGroup106)
        TableGroup101.Name = "Group23"
        TableGroup101.ReportItem = Me.TextBox577
        TableGroup100.ChildGroups.Add(TableGroup101)
        TableGroup100.Name = "Group20"
        TableGroup100.ReportItem = Me.TextBox578
        TableGroup109.Name = "Group33"
        TableGroup109.ReportItem = Me.TextBox579
        TableGroup110.Name = "Group38"
        TableGroup110.ReportItem = Me.TextBox580
        TableGroup111.Name = "Group43"
        TableGroup111.ReportItem = Me.TextBox581
        TableGroup112.Name = "Group46"
        TableGroup112.ReportItem = Me.TextBox582
        TableGroup113.Name = "Group49"
        TableGroup113.ReportItem = Me.TextBox583
        TableGroup108.ChildGroups.Add(TableGroup109)
        TableGroup108.ChildGroups.Add(TableGroup110)
        TableGroup108.ChildGroups.Add(TableGroup111)
        TableGroup108.ChildGroups.Add(TableGroup112)
        TableGroup108.ChildGroups.Add(TableGroup113)
        TableGroup108.Name = "Group30"
        TableGroup108.ReportItem = Me.TextBox584
        TableGroup107.ChildGroups.Add(TableGroup108)
        TableGroup107.Name = "Group27"
        TableGroup107.ReportItem = Me.TextBox585
        TableGroup116.Name = "Group40"
        TableGroup116.ReportItem = Me.TextBox586
        TableGroup117.Name = "Group45"
        TableGroup117.ReportItem = Me.TextBox587
        TableGroup118.Name = "Group50"
        TableGroup118.ReportItem = Me.TextBox588
        TableGroup119.Name = "Group53"
        TableGroup119.ReportItem = Me.TextBox589
        TableGroup120.Name = "Group56"
        TableGroup120.ReportItem = Me.TextBox590
        TableGroup115.ChildGroups.Add(TableGroup116)
        TableGroup115.ChildGroups.Add(TableGroup117)
        TableGroup115.ChildGroups.Add(TableGroup118)
        TableGroup115.ChildGroups.Add(TableGroup119)
        TableGroup115.ChildGroups.Add(TableGroup120)
        TableGroup115.Name = "Group37"
        TableGroup115.ReportItem = Me.TextBox591
        TableGroup114.ChildGroups.Add(TableGroup115)
        TableGroup114.Name = "Group34"
        TableGroup114.ReportItem = Me.TextBox592
        TableGroup123.Name = "Group47"
        TableGroup123.ReportItem = Me.TextBox593
        TableGroup124.Name = "Group52"
        TableGroup124.ReportItem = Me.TextBox594
        TableGroup125.Name = "Group57"
        TableGroup125.ReportItem = Me.TextBox595
        TableGroup126.Name = "Group60"
        TableGroup126.ReportItem = Me.TextBox596
        TableGroup127.Name = "Group63"
        TableGroup127.ReportItem = Me.TextBox597
        TableGroup122.ChildGroups.Add(TableGroup123)
        TableGroup122.ChildGroups.Add(TableGroup124)
        TableGroup122.ChildGroups.Add(TableGroup125)
        TableGroup122.ChildGroups.Add(TableGroup126)
        TableGroup122.ChildGroups.Add(TableGroup127)
        TableGroup122.Name = "Group44"
        TableGroup122.ReportItem = Me.TextBox598
        TableGroup121.ChildGroups.Add(TableGroup122)
        TableGroup121.Name = "Group41"
        TableGroup121.ReportItem = Me.TextBox599
        TableGroup130.Name = "Group54"
        TableGroup130.ReportItem = Me.TextBox600
        TableGroup131.Name = "Group59"
        TableGroup131.ReportItem = Me.TextBox601
        TableGroup132.Name = "Group64"
        TableGroup132.ReportItem = Me.TextBox602
        TableGroup133.Name = "Group67"
        TableGroup133.ReportItem = Me.TextBox603
        TableGroup134.Name = "Group70"
        TableGroup134.ReportItem = Me.TextBox604
        TableGroup129.ChildGroups.Add(TableGroup130)
        TableGroup129.ChildGroups.Add(TableGroup131)
        TableGroup129.ChildGroups.Add(TableGroup132)
        TableGroup129.ChildGroups.Add(TableGroup133)
        TableGroup129.ChildGroups.Add(TableGroup134)
        TableGroup129.Name = "Group51"
        TableGroup129.ReportItem = Me.TextBox605
        TableGroup128.ChildGroups.Add(TableGroup129)
        TableGroup128.Name = "Group48"
        TableGroup128.ReportItem = Me.TextBox606
        TableGroup135.Name = "Group55"
        TableGroup135.ReportItem = Me.TextBox607
        TableGroup136.Name = "Group58"
        TableGroup136.ReportItem = Me.TextBox608
        TableGroup137.Name = "Group61"
        TableGroup137.ReportItem = Me.TextBox609
        Me.Table5.ColumnGroups.Add(TableGroup70)
        Me.Table5.ColumnGroups.Add(TableGroup71)
        Me.Table5.ColumnGroups.Add(TableGroup72)
        Me.Table5.ColumnGroups.Add(TableGroup79)
        Me.Table5.ColumnGroups.Add(TableGroup86)
        Me.Table5.ColumnGroups.Add(TableGroup93)
        Me.Table5.ColumnGroups.Add(TableGroup100)
        Me.Table5.ColumnGroups.Add(TableGroup107)
        Me.Table5.ColumnGroups.Add(TableGroup114)
        Me.Table5.ColumnGroups.Add(TableGroup121)
        Me.Table5.ColumnGroups.Add(TableGroup128)
        Me.Table5.ColumnGroups.Add(TableGroup135)
        Me.Table5.ColumnGroups.Add(TableGroup136)
        Me.Table5.ColumnGroups.Add(TableGroup137)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox492, Me.TextBox493, Me.TextBox494, Me.TextBox495, Me.TextBox496, Me.TextBox497, Me.TextBox498, Me.TextBox499, Me.TextBox500, Me.TextBox501, Me.TextBox502, Me.TextBox503, Me.TextBox504, Me.TextBox505, Me.TextBox506, Me.TextBox507, Me.TextBox508, Me.TextBox509, Me.TextBox510, Me.TextBox511, Me.TextBox512, Me.TextBox513, Me.TextBox514, Me.TextBox515, Me.TextBox516, Me.TextBox517, Me.TextBox518, Me.TextBox519, Me.TextBox520, Me.TextBox521, Me.TextBox522, Me.TextBox523, Me.TextBox524, Me.TextBox525, Me.TextBox526, Me.TextBox527, Me.TextBox528, Me.TextBox529, Me.TextBox530, Me.TextBox531, Me.TextBox532, Me.TextBox533, Me.TextBox534, Me.TextBox535, Me.TextBox536, Me.TextBox537, Me.TextBox538, Me.TextBox539, Me.TextBox540, Me.TextBox541, Me.TextBox542, Me.TextBox543, Me.TextBox550, Me.TextBox549, Me.TextBox544, Me.TextBox545, Me.TextBox546, Me.TextBox547, Me.TextBox548, Me.TextBox557, Me.TextBox674, Me.TextBox551, Me.TextBox552, Me.TextBox553, Me.TextBox554, Me.TextBox555, Me.TextBox564, Me.TextBox563, Me.TextBox558, Me.TextBox559, Me.TextBox560, Me.TextBox561, Me.TextBox562, Me.TextBox571, Me.TextBox570, Me.TextBox565, Me.TextBox566, Me.TextBox567, Me.TextBox568, Me.TextBox569, Me.TextBox578, Me.TextBox577, Me.TextBox572, Me.TextBox573, Me.TextBox574, Me.TextBox575, Me.TextBox576, Me.TextBox585, Me.TextBox584, Me.TextBox579, Me.TextBox580, Me.TextBox581, Me.TextBox582, Me.TextBox583, Me.TextBox592, Me.TextBox591, Me.TextBox586, Me.TextBox587, Me.TextBox588, Me.TextBox589, Me.TextBox590, Me.TextBox599, Me.TextBox598, Me.TextBox593, Me.TextBox594, Me.TextBox595, Me.TextBox596, Me.TextBox597, Me.TextBox606, Me.TextBox605, Me.TextBox600, Me.TextBox601, Me.TextBox602, Me.TextBox603, Me.TextBox604, Me.TextBox607, Me.TextBox608, Me.TextBox609})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.059481993317604065R))
        Me.Table5.Name = "Table5"
        TableGroup138.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup138.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(TableGroup138)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.663745880126953R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox492.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9998998045921326R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox492.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox492.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox492.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox492.Style.Color = System.Drawing.Color.Black
        Me.TextBox492.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox492.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox492.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox492.Value = "= Fields.NMatricula"
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        FormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox493.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox493.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox493.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox493.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox493.Style.Color = System.Drawing.Color.Black
        Me.TextBox493.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox493.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox493.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox493.Value = "= Fields.Nome"
    End Sub
End Class
End Namespace
