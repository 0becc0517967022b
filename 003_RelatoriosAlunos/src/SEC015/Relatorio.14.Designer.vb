Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart20()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox541.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox541.Style.BorderColor.[Default] = System.Drawing.Color.LightGray
        Me.TextBox541.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox541.Style.Color = System.Drawing.Color.Black
        Me.TextBox541.Style.Font.Name = "Arial"
        Me.TextBox541.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox541.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox541.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox541.Value = "= Fields.AV5"
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        Me.GroupHeaderSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0405182838439941R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.85874992609024048R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox374)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox375)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox376)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox377)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox378)
        Me.Table4.Body.SetCellContent(0, 49, Me.TextBox379)
        Me.Table4.Body.SetCellContent(0, 48, Me.TextBox380)
        Me.Table4.Body.SetCellContent(0, 47, Me.TextBox381)
        Me.Table4.Body.SetCellContent(0, 46, Me.TextBox382)
        Me.Table4.Body.SetCellContent(0, 45, Me.TextBox383)
        Me.Table4.Body.SetCellContent(0, 44, Me.TextBox384)
        Me.Table4.Body.SetCellContent(0, 43, Me.TextBox385)
        Me.Table4.Body.SetCellContent(0, 42, Me.TextBox386)
        Me.Table4.Body.SetCellContent(0, 41, Me.TextBox387)
        Me.Table4.Body.SetCellContent(0, 40, Me.TextBox388)
        Me.Table4.Body.SetCellContent(0, 39, Me.TextBox389)
        Me.Table4.Body.SetCellContent(0, 38, Me.TextBox390)
        Me.Table4.Body.SetCellContent(0, 37, Me.TextBox391)
        Me.Table4.Body.SetCellContent(0, 36, Me.TextBox392)
        Me.Table4.Body.SetCellContent(0, 35, Me.TextBox393)
        Me.Table4.Body.SetCellContent(0, 34, Me.TextBox394)
        Me.Table4.Body.SetCellContent(0, 33, Me.TextBox395)
        Me.Table4.Body.SetCellContent(0, 32, Me.TextBox396)
        Me.Table4.Body.SetCellContent(0, 31, Me.TextBox397)
        Me.Table4.Body.SetCellContent(0, 30, Me.TextBox398)
        Me.Table4.Body.SetCellContent(0, 29, Me.TextBox399)
        Me.Table4.Body.SetCellContent(0, 28, Me.TextBox400)
        Me.Table4.Body.SetCellContent(0, 27, Me.TextBox401)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox402)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox403)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox404)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox405)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox406)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox407)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox408)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox409)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox410)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox411)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox412)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox413)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox414)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox415)
        Me.Table4.Body.SetCellContent(0, 19, Me.TextBox416)
        Me.Table4.Body.SetCellContent(0, 20, Me.TextBox417)
        Me.Table4.Body.SetCellContent(0, 21, Me.TextBox418)
        Me.Table4.Body.SetCellContent(0, 22, Me.TextBox419)
        Me.Table4.Body.SetCellContent(0, 23, Me.TextBox420)
        Me.Table4.Body.SetCellContent(0, 24, Me.TextBox421)
        Me.Table4.Body.SetCellContent(0, 25, Me.TextBox422)
        Me.Table4.Body.SetCellContent(0, 26, Me.TextBox423)
        TableGroup55.ReportItem = Me.TextBox424
        TableGroup56.ReportItem = Me.TextBox425
        TableGroup59.Name = "Group6"
        TableGroup59.ReportItem = Me.TextBox426
        TableGroup60.Name = "Group4"
        TableGroup60.ReportItem = Me.TextBox427
        TableGroup61.Name = "Group8"
        TableGroup61.ReportItem = Me.TextBox428
        TableGroup62.Name = "Group11"
        TableGroup62.ReportItem = Me.TextBox429
        TableGroup63.Name = "Group14"
        TableGroup63.ReportItem = Me.TextBox430
        TableGroup58.ChildGroups.Add(TableGroup59)
        TableGroup58.ChildGroups.Add(TableGroup60)
        TableGroup58.ChildGroups.Add(TableGroup61)
        TableGroup58.ChildGroups.Add(TableGroup62)
        TableGroup58.ChildGroups.Add(TableGroup63)
        TableGroup58.Name = "Group3"
        TableGroup58.ReportItem = Me.TextBox431
        TableGroup57.ChildGroups.Add(TableGroup58)
        TableGroup57.ReportItem = Me.TextBox432
        TableGroup66.Name = "Group5"
        TableGroup66.ReportItem = Me.TextBox433
        TableGroup67.Name = "Group10"
        TableGroup67.ReportItem = Me.TextBox434
        TableGroup68.Name = "Group15"
        TableGroup68.ReportItem = Me.TextBox435
        TableGroup69.Name = "Group18"
        TableGroup69.ReportItem = Me.TextBox436
        TableGroup70.Name = "Group21"
        TableGroup70.ReportItem = Me.TextBox437
        TableGroup65.ChildGroups.Add(TableGroup66)
        TableGroup65.ChildGroups.Add(TableGroup67)
        TableGroup65.ChildGroups.Add(TableGroup68)
        TableGroup65.ChildGroups.Add(TableGroup69)
        TableGroup65.ChildGroups.Add(TableGroup70)
        TableGroup65.Name = "Group2"
        TableGroup65.ReportItem = Me.TextBox728
        TableGroup64.ChildGroups.Add(TableGroup65)
        TableGroup64.Name = "Group1"
        TableGroup64.ReportItem = Me.TextBox439
        TableGroup73.Name = "Group12"
        TableGroup73.ReportItem = Me.TextBox440
        TableGroup74.Name = "Group17"
        TableGroup74.ReportItem = Me.TextBox441
        TableGroup75.Name = "Group22"
        TableGroup75.ReportItem = Me.TextBox442
        TableGroup76.Name = "Group25"
        TableGroup76.ReportItem = Me.TextBox443
        TableGroup77.Name = "Group28"
        TableGroup77.ReportItem = Me.TextBox444
        TableGroup72.ChildGroups.Add(TableGroup73)
        TableGroup72.ChildGroups.Add(TableGroup74)
        TableGroup72.ChildGroups.Add(TableGroup75)
        TableGroup72.ChildGroups.Add(TableGroup76)
        TableGroup72.ChildGroups.Add(TableGroup77)
        TableGroup72.Name = "Group9"
        TableGroup72.ReportItem = Me.TextBox445
        TableGroup71.ChildGroups.Add(TableGroup72)
        TableGroup71.Name = "Group7"
        TableGroup71.ReportItem = Me.TextBox446
        TableGroup80.Name = "Group19"
        TableGroup80.ReportItem = Me.TextBox447
        TableGroup81.Name = "Group24"
        TableGroup81.ReportItem = Me.TextBox448
        TableGroup82.Name = "Group29"
        TableGroup82.ReportItem = Me.TextBox449
        TableGroup83.Name = "Group32"
        TableGroup83.ReportItem = Me.TextBox450
        TableGroup84.Name = "Group35"
        TableGroup84.ReportItem = Me.TextBox451
        TableGroup79.ChildGroups.Add(TableGroup80)
        TableGroup79.ChildGroups.Add(TableGroup81)
        TableGroup79.ChildGroups.Add(TableGroup82)
        TableGroup79.ChildGroups.Add(TableGroup83)
        TableGroup79.ChildGroups.Add(TableGroup84)
        TableGroup79.Name = "Group16"
        TableGroup79.ReportItem = Me.TextBox452
        TableGroup78.ChildGroups.Add(TableGroup79)
        TableGroup78.Name = "Group13"
        TableGroup78.ReportItem = Me.TextBox453
        TableGroup87.Name = "Group26"
        TableGroup87.ReportItem = Me.TextBox454
        TableGroup88.Name = "Group31"
        TableGroup88.ReportItem = Me.TextBox455
        TableGroup89.Name = "Group36"
        TableGroup89.ReportItem = Me.TextBox456
        TableGroup90.Name = "Group39"
        TableGroup90.ReportItem = Me.TextBox457
        TableGroup91.Name = "Group42"
        TableGroup91.ReportItem = Me.TextBox458
        TableGroup86.ChildGroups.Add(TableGroup87)
        TableGroup86.ChildGroups.Add(TableGroup88)
        TableGroup86.ChildGroups.Add(TableGroup89)
        TableGroup86.ChildGroups.Add(TableGroup90)
        TableGroup86.ChildGroups.Add(TableGroup91)
        TableGroup86.Name = "Group23"
        TableGroup86.ReportItem = Me.TextBox459
        TableGroup85.ChildGroups.Add(TableGroup86)
        TableGroup85.Name = "Group20"
        TableGroup85.ReportItem = Me.TextBox460
        TableGroup94.Name = "Group33"
        TableGroup94.ReportItem = Me.TextBox461
        TableGroup95.Name = "Group38"
        TableGroup95.ReportItem = Me.TextBox462
        TableGroup96.Name = "Group43"
        TableGroup96.ReportItem = Me.TextBox463
        TableGroup97.Name = "Group46"
        TableGroup97.ReportItem = Me.TextBox464
        TableGroup98.Name = "Group49"
        TableGroup98.ReportItem = Me.TextBox465
        TableGroup93.ChildGroups.Add(TableGroup94)
        TableGroup93.ChildGroups.Add(TableGroup95)
        TableGroup93.ChildGroups.Add(TableGroup96)
        TableGroup93.ChildGroups.Add(TableGroup97)
        TableGroup93.ChildGroups.Add(TableGroup98)
        TableGroup93.Name = "Group30"
        TableGroup93.ReportItem = Me.TextBox466
        TableGroup92.ChildGroups.Add(TableGroup93)
        TableGroup92.Name = "Group27"
        TableGroup92.ReportItem = Me.TextBox467
        TableGroup101.Name = "Group40"
        TableGroup101.ReportItem = Me.TextBox468
        TableGroup102.Name = "Group45"
        TableGroup102.ReportItem = Me.TextBox469
        TableGroup103.Name = "Group50"
        TableGroup103.ReportItem = Me.TextBox470
        TableGroup104.Name = "Group53"
        TableGroup104.ReportItem = Me.TextBox471
        TableGroup105.Name = "Group56"
        TableGroup105.ReportItem = Me.TextBox472
        TableGroup100.ChildGroups.Add(TableGroup101)
        TableGroup100.ChildGroups.Add(TableGroup102)
        TableGroup100.ChildGroups.Add(TableGroup103)
        TableGroup100.ChildGroups.Add(TableGroup104)
        TableGroup100.ChildGroups.Add(TableGroup105)
        TableGroup100.Name = "Group37"
        TableGroup100.ReportItem = Me.TextBox473
        TableGroup99.ChildGroups.Add(TableGroup100)
        TableGroup99.Name = "Group34"
        TableGroup99.ReportItem = Me.TextBox474
        TableGroup108.Name = "Group47"
        TableGroup108.ReportItem = Me.TextBox475
        TableGroup109.Name = "Group52"
        TableGroup109.ReportItem = Me.TextBox476
        TableGroup110.Name = "Group57"
        TableGroup110.ReportItem = Me.TextBox477
        TableGroup111.Name = "Group60"
        TableGroup111.ReportItem = Me.TextBox478
        TableGroup112.Name = "Group63"
        TableGroup112.ReportItem = Me.TextBox479
        TableGroup107.ChildGroups.Add(TableGroup108)
        TableGroup107.ChildGroups.Add(TableGroup109)
        TableGroup107.ChildGroups.Add(TableGroup110)
        TableGroup107.ChildGroups.Add(TableGroup111)
        TableGroup107.ChildGroups.Add(TableGroup112)
        TableGroup107.Name = "Group44"
        TableGroup107.ReportItem = Me.TextBox480
        TableGroup106.ChildGroups.Add(TableGroup107)
        TableGroup106.Name = "Group41"
        TableGroup106.ReportItem = Me.TextBox481
        TableGroup115.Name = "Group54"
        TableGroup115.ReportItem = Me.TextBox482
        TableGroup116.Name = "Group59"
        TableGroup116.ReportItem = Me.TextBox483
        TableGroup117.Name = "Group64"
        TableGroup117.ReportItem = Me.TextBox484
        TableGroup118.Name = "Group67"
        TableGroup118.ReportItem = Me.TextBox485
        TableGroup119.Name = "Group70"
        TableGroup119.ReportItem = Me.TextBox486
        TableGroup114.ChildGroups.Add(TableGroup115)
        TableGroup114.ChildGroups.Add(TableGroup116)
        TableGroup114.ChildGroups.Add(TableGroup117)
        TableGroup114.ChildGroups.Add(TableGroup118)
        TableGroup114.ChildGroups.Add(TableGroup119)
        TableGroup114.Name = "Group51"
        TableGroup114.ReportItem = Me.TextBox487
        TableGroup113.ChildGroups.Add(TableGroup114)
        TableGroup113.Name = "Group48"
        TableGroup113.ReportItem = Me.TextBox488
        TableGroup120.Name = "Group55"
        TableGroup120.ReportItem = Me.TextBox489
        TableGroup121.Name = "Group58"
        TableGroup121.ReportItem = Me.TextBox490
        TableGroup122.Name = "Group61"
        TableGroup122.ReportItem = Me.TextBox491
        Me.Table4.ColumnGroups.Add(TableGroup55)
        Me.Table4.ColumnGroups.Add(TableGroup56)
        Me.Table4.ColumnGroups.Add(TableGroup57)
        Me.Table4.ColumnGroups.Add(TableGroup64)
        Me.Table4.ColumnGroups.Add(TableGroup71)
        Me.Table4.ColumnGroups.Add(TableGroup78)
        Me.Table4.ColumnGroups.Add(TableGroup85)
        Me.Table4.ColumnGroups.Add(TableGroup92)
        Me.Table4.ColumnGroups.Add(TableGroup99)
        Me.Table4.ColumnGroups.Add(TableGroup106)
        Me.Table4.ColumnGroups.Add(TableGroup113)
        Me.Table4.ColumnGroups.Add(TableGroup120)
        Me.Table4.ColumnGroups.Add(TableGroup121)
        Me.Table4.ColumnGroups.Add(TableGroup122)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox374, Me.TextBox375, Me.TextBox376, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.TextBox380, Me.TextBox381, Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox385, Me.TextBox386, Me.TextBox387, Me.TextBox388, Me.TextBox389, Me.TextBox390, Me.TextBox391, Me.TextBox392, Me.TextBox393, Me.TextBox394, Me.TextBox395, Me.TextBox396, Me.TextBox397, Me.TextBox398, Me.TextBox399, Me.TextBox400, Me.TextBox401, Me.TextBox402, Me.TextBox403, Me.TextBox404, Me.TextBox405, Me.TextBox406, Me.TextBox407, Me.TextBox408, Me.TextBox409, Me.TextBox410, Me.TextBox411, Me.TextBox412, Me.TextBox413, Me.TextBox414, Me.TextBox415, Me.TextBox416, Me.TextBox417, Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox422, Me.TextBox423, Me.TextBox424, Me.TextBox425, Me.TextBox432, Me.TextBox431, Me.TextBox426, Me.TextBox427, Me.TextBox428, Me.TextBox429, Me.TextBox430, Me.TextBox439, Me.TextBox728, Me.TextBox433, Me.TextBox434, Me.TextBox435, Me.TextBox436, Me.TextBox437, Me.TextBox446, Me.TextBox445, Me.TextBox440, Me.TextBox441, Me.TextBox442, Me.TextBox443, Me.TextBox444, Me.TextBox453, Me.TextBox452, Me.TextBox447, Me.TextBox448, Me.TextBox449, Me.TextBox450, Me.TextBox451, Me.TextBox460, Me.TextBox459, Me.TextBox454, Me.TextBox455, Me.TextBox456, Me.TextBox457, Me.TextBox458, Me.TextBox467, Me.TextBox466, Me.TextBox461, Me.TextBox462, Me.TextBox463, Me.TextBox464, Me.TextBox465, Me.TextBox474, Me.TextBox473, Me.TextBox468, Me.TextBox469, Me.TextBox470, Me.TextBox471, Me.TextBox472, Me.TextBox481, Me.TextBox480, Me.TextBox475, Me.TextBox476, Me.TextBox477, Me.TextBox478, Me.TextBox479, Me.TextBox488, Me.TextBox487, Me.TextBox482, Me.TextBox483, Me.TextBox484, Me.TextBox485, Me.TextBox486, Me.TextBox489, Me.TextBox490, Me.TextBox491})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.04051835834980011R))
        Me.Table4.Name = "Table4"
        TableGroup123.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup123.Name = "DetailGroup"
        Me.Table4.RowGroups.Add(TableGroup123)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.663745880126953R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
    End Sub
End Class
End Namespace
