Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalPAT
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup242 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup241 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup256 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup244 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup243 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup260 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup245 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup240 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup257 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup258 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup259 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup305 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup306 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup299 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup300 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup301 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup302 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup303 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup321 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup320 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup307 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup308 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup309 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup311 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup312 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup329 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup328 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup323 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup324 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup325 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup326 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup327 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup330 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup331 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup332 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup345 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        ' 
        ' TextBox461
        ' 
        Me.TextBox461.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox461.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox461.StyleName = ""
        Me.TextBox461.Value = "= Fields.Disc7"
        ' 
        ' grpHeaderFinalPAT
        ' 
        Me.grpHeaderFinalPAT.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5399998426437378R)
        Me.grpHeaderFinalPAT.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TableS015SemAL})
        Me.grpHeaderFinalPAT.KeepTogether = False
        Me.grpHeaderFinalPAT.Name = "grpHeaderFinalPAT"
        Me.grpHeaderFinalPAT.Style.Visible = True
        ' 
        ' TableS015SemAL
        ' 
        Me.TableS015SemAL.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDados"))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9499980807304382R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.8937506675720215R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4499998688697815R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6499993801116943R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5999975204467773R)))
        Me.TableS015SemAL.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9499980807304382R)))
        Me.TableS015SemAL.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.33999988436698914R)))
        Me.TableS015SemAL.Body.SetCellContent(0, 0, Me.TextBox340)
        Me.TableS015SemAL.Body.SetCellContent(0, 1, Me.TextBox341)
        Me.TableS015SemAL.Body.SetCellContent(0, 2, Me.TextBox342)
        Me.TableS015SemAL.Body.SetCellContent(0, 3, Me.TextBox343)
        Me.TableS015SemAL.Body.SetCellContent(0, 4, Me.TextBox344)
        Me.TableS015SemAL.Body.SetCellContent(0, 44, Me.TextBox345)
        Me.TableS015SemAL.Body.SetCellContent(0, 43, Me.TextBox346)
        Me.TableS015SemAL.Body.SetCellContent(0, 42, Me.TextBox347)
        Me.TableS015SemAL.Body.SetCellContent(0, 36, Me.TextBox348)
        Me.TableS015SemAL.Body.SetCellContent(0, 35, Me.TextBox349)
        Me.TableS015SemAL.Body.SetCellContent(0, 34, Me.TextBox350)
        Me.TableS015SemAL.Body.SetCellContent(0, 33, Me.TextBox351)
        Me.TableS015SemAL.Body.SetCellContent(0, 32, Me.TextBox352)
        Me.TableS015SemAL.Body.SetCellContent(0, 31, Me.TextBox353)
        Me.TableS015SemAL.Body.SetCellContent(0, 30, Me.TextBox354)
        Me.TableS015SemAL.Body.SetCellContent(0, 29, Me.TextBox355)
        Me.TableS015SemAL.Body.SetCellContent(0, 28, Me.TextBox356)
        Me.TableS015SemAL.Body.SetCellContent(0, 27, Me.TextBox357)
        Me.TableS015SemAL.Body.SetCellContent(0, 5, Me.TextBox358)
        Me.TableS015SemAL.Body.SetCellContent(0, 6, Me.TextBox359)
        Me.TableS015SemAL.Body.SetCellContent(0, 7, Me.TextBox360)
        Me.TableS015SemAL.Body.SetCellContent(0, 8, Me.TextBox361)
        Me.TableS015SemAL.Body.SetCellContent(0, 9, Me.TextBox362)
        Me.TableS015SemAL.Body.SetCellContent(0, 10, Me.TextBox363)
        Me.TableS015SemAL.Body.SetCellContent(0, 11, Me.TextBox364)
        Me.TableS015SemAL.Body.SetCellContent(0, 12, Me.TextBox365)
        Me.TableS015SemAL.Body.SetCellContent(0, 13, Me.TextBox366)
        Me.TableS015SemAL.Body.SetCellContent(0, 14, Me.TextBox367)
        Me.TableS015SemAL.Body.SetCellContent(0, 15, Me.TextBox368)
        Me.TableS015SemAL.Body.SetCellContent(0, 16, Me.TextBox369)
        Me.TableS015SemAL.Body.SetCellContent(0, 17, Me.TextBox370)
        Me.TableS015SemAL.Body.SetCellContent(0, 18, Me.TextBox371)
        Me.TableS015SemAL.Body.SetCellContent(0, 19, Me.TextBox372)
        Me.TableS015SemAL.Body.SetCellContent(0, 20, Me.TextBox373)
        Me.TableS015SemAL.Body.SetCellContent(0, 21, Me.TextBox374)
        Me.TableS015SemAL.Body.SetCellContent(0, 22, Me.TextBox375)
        Me.TableS015SemAL.Body.SetCellContent(0, 23, Me.TextBox376)
        Me.TableS015SemAL.Body.SetCellContent(0, 24, Me.TextBox377)
        Me.TableS015SemAL.Body.SetCellContent(0, 25, Me.TextBox378)
        Me.TableS015SemAL.Body.SetCellContent(0, 26, Me.TextBox379)
        Me.TableS015SemAL.Body.SetCellContent(0, 41, Me.TextBox410)
        Me.TableS015SemAL.Body.SetCellContent(0, 40, Me.TextBox418)
        Me.TableS015SemAL.Body.SetCellContent(0, 39, Me.TextBox434)
        Me.TableS015SemAL.Body.SetCellContent(0, 38, Me.TextBox426)
        Me.TableS015SemAL.Body.SetCellContent(0, 37, Me.TextBox394)
        tableGroup50.ReportItem = Me.TextBox387
        tableGroup2.ReportItem = Me.TextBox388
        tableGroup3.Name = "Group6"
        tableGroup3.ReportItem = Me.TextBox389
        tableGroup4.Name = "Group4"
        tableGroup4.ReportItem = Me.TextBox390
        tableGroup242.Name = "Group8"
        tableGroup242.ReportItem = Me.TextBox391
        tableGroup241.Name = "Group11"
        tableGroup241.ReportItem = Me.TextBox392
        tableGroup256.Name = "Group14"
        tableGroup256.ReportItem = Me.TextBox393
        tableGroup18.ChildGroups.Add(tableGroup3)
        tableGroup18.ChildGroups.Add(tableGroup4)
        tableGroup18.ChildGroups.Add(tableGroup242)
        tableGroup18.ChildGroups.Add(tableGroup241)
        tableGroup18.ChildGroups.Add(tableGroup256)
        tableGroup18.Name = "Group3"
        tableGroup18.ReportItem = Me.TextBox395
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.ReportItem = Me.TextBox396
        tableGroup1.Name = "Group5"
        tableGroup1.ReportItem = Me.TextBox397
        tableGroup14.Name = "Group10"
        tableGroup14.ReportItem = Me.TextBox398
        tableGroup15.Name = "Group15"
        tableGroup15.ReportItem = Me.TextBox399
        tableGroup16.Name = "Group18"
        tableGroup16.ReportItem = Me.TextBox400
        tableGroup13.Name = "Group21"
        tableGroup13.ReportItem = Me.TextBox401
        tableGroup243.ChildGroups.Add(tableGroup1)
        tableGroup243.ChildGroups.Add(tableGroup14)
        tableGroup243.ChildGroups.Add(tableGroup15)
        tableGroup243.ChildGroups.Add(tableGroup16)
        tableGroup243.ChildGroups.Add(tableGroup13)
        tableGroup243.Name = "Group2"
        tableGroup243.ReportItem = Me.TextBox403
        tableGroup244.ChildGroups.Add(tableGroup243)
        tableGroup244.Name = "Group1"
        tableGroup244.ReportItem = Me.TextBox404
        tableGroup245.Name = "Group12"
        tableGroup245.ReportItem = Me.TextBox405
        tableGroup240.Name = "Group17"
        tableGroup240.ReportItem = Me.TextBox406
        tableGroup257.Name = "Group22"
        tableGroup257.ReportItem = Me.TextBox407
        tableGroup258.Name = "Group25"
        tableGroup258.ReportItem = Me.TextBox408
        tableGroup259.Name = "Group28"
        tableGroup259.ReportItem = Me.TextBox409
        tableGroup260.ChildGroups.Add(tableGroup245)
        tableGroup260.ChildGroups.Add(tableGroup240)
        tableGroup260.ChildGroups.Add(tableGroup257)
        tableGroup260.ChildGroups.Add(tableGroup258)
        tableGroup260.ChildGroups.Add(tableGroup259)
        tableGroup260.Name = "Group9"
        tableGroup260.ReportItem = Me.TextBox411
        tableGroup19.ChildGroups.Add(tableGroup260)
        tableGroup19.Name = "Group7"
        tableGroup19.ReportItem = Me.TextBox412
        tableGroup20.Name = "Group19"
        tableGroup20.ReportItem = Me.TextBox413
        tableGroup21.Name = "Group24"
        tableGroup21.ReportItem = Me.TextBox414
        tableGroup22.Name = "Group29"
        tableGroup22.ReportItem = Me.TextBox415
        tableGroup23.Name = "Group32"
        tableGroup23.ReportItem = Me.TextBox416
        tableGroup25.Name = "Group35"
        tableGroup25.ReportItem = Me.TextBox417
        tableGroup30.ChildGroups.Add(tableGroup20)
        tableGroup30.ChildGroups.Add(tableGroup21)
        tableGroup30.ChildGroups.Add(tableGroup22)
        tableGroup30.ChildGroups.Add(tableGroup23)
        tableGroup30.ChildGroups.Add(tableGroup25)
        tableGroup30.Name = "Group16"
        tableGroup30.ReportItem = Me.TextBox419
        tableGroup38.ChildGroups.Add(tableGroup30)
        tableGroup38.Name = "Group13"
        tableGroup38.ReportItem = Me.TextBox420
        tableGroup37.Name = "Group26"
        tableGroup37.ReportItem = Me.TextBox421
        tableGroup36.Name = "Group31"
        tableGroup36.ReportItem = Me.TextBox422
        tableGroup31.Name = "Group36"
        tableGroup31.ReportItem = Me.TextBox423
        tableGroup32.Name = "Group39"
        tableGroup32.ReportItem = Me.TextBox424
        tableGroup33.Name = "Group42"
        tableGroup33.ReportItem = Me.TextBox425
        tableGroup35.ChildGroups.Add(tableGroup37)
        tableGroup35.ChildGroups.Add(tableGroup36)
        tableGroup35.ChildGroups.Add(tableGroup31)
        tableGroup35.ChildGroups.Add(tableGroup32)
        tableGroup35.ChildGroups.Add(tableGroup33)
        tableGroup35.Name = "Group23"
        tableGroup35.ReportItem = Me.TextBox427
        tableGroup34.ChildGroups.Add(tableGroup35)
        tableGroup34.Name = "Group20"
        tableGroup34.ReportItem = Me.TextBox428
        tableGroup299.Name = "Group33"
        tableGroup299.ReportItem = Me.TextBox429
        tableGroup300.Name = "Group38"
        tableGroup300.ReportItem = Me.TextBox430
        tableGroup301.Name = "Group43"
        tableGroup301.ReportItem = Me.TextBox431
        tableGroup302.Name = "Group46"
        tableGroup302.ReportItem = Me.TextBox432
        tableGroup303.Name = "Group49"
        tableGroup303.ReportItem = Me.TextBox433
        tableGroup306.ChildGroups.Add(tableGroup299)
        tableGroup306.ChildGroups.Add(tableGroup300)
        tableGroup306.ChildGroups.Add(tableGroup301)
        tableGroup306.ChildGroups.Add(tableGroup302)
        tableGroup306.ChildGroups.Add(tableGroup303)
        tableGroup306.Name = "Group30"
        tableGroup306.ReportItem = Me.TextBox435
        tableGroup305.ChildGroups.Add(tableGroup306)
        tableGroup305.Name = "Group27"
        tableGroup305.ReportItem = Me.TextBox436
        tableGroup307.Name = "Group40"
        tableGroup307.ReportItem = Me.TextBox437
        tableGroup308.Name = "Group45"
        tableGroup308.ReportItem = Me.TextBox439
        tableGroup309.Name = "Group50"
        tableGroup309.ReportItem = Me.TextBox440
        tableGroup311.Name = "Group53"
        tableGroup311.ReportItem = Me.TextBox441
        tableGroup312.Name = "Group56"
        tableGroup312.ReportItem = Me.TextBox442
        tableGroup320.ChildGroups.Add(tableGroup307)
        tableGroup320.ChildGroups.Add(tableGroup308)
        tableGroup320.ChildGroups.Add(tableGroup309)
        tableGroup320.ChildGroups.Add(tableGroup311)
        tableGroup320.ChildGroups.Add(tableGroup312)
        tableGroup320.Name = "Group37"
        tableGroup320.ReportItem = Me.TextBox444
        tableGroup321.ChildGroups.Add(tableGroup320)
        tableGroup321.Name = "Group34"
        tableGroup321.ReportItem = Me.TextBox445
        tableGroup323.Name = "group33"
        tableGroup323.ReportItem = Me.TextBox381
        tableGroup324.Name = "group37"
        tableGroup324.ReportItem = Me.TextBox382
        tableGroup325.Name = "group43"
        tableGroup325.ReportItem = Me.TextBox385
        tableGroup326.Name = "group50"
        tableGroup326.ReportItem = Me.TextBox386
        tableGroup327.Name = "group54"
        tableGroup327.ReportItem = Me.TextBox402
        tableGroup328.ChildGroups.Add(tableGroup323)
        tableGroup328.ChildGroups.Add(tableGroup324)
        tableGroup328.ChildGroups.Add(tableGroup325)
        tableGroup328.ChildGroups.Add(tableGroup326)
        tableGroup328.ChildGroups.Add(tableGroup327)
        tableGroup328.Name = "group27"
        tableGroup328.ReportItem = Me.TextBox380
        tableGroup329.ChildGroups.Add(tableGroup328)
        tableGroup329.Name = "group25"
        tableGroup329.ReportItem = Me.TextBox384
        tableGroup330.Name = "Group55"
        tableGroup330.ReportItem = Me.TextBox446
        tableGroup331.Name = "Group58"
        tableGroup331.ReportItem = Me.TextBox447
        tableGroup332.Name = "Group61"
        tableGroup332.ReportItem = Me.TextBox448
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup50)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup2)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup17)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup244)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup19)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup38)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup34)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup305)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup321)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup329)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup330)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup331)
        Me.TableS015SemAL.ColumnGroups.Add(tableGroup332)
        Me.TableS015SemAL.ColumnHeadersPrintOnEveryPage = True
        Me.TableS015SemAL.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox340, Me.TextBox341, Me.TextBox342, Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox347, Me.TextBox348, Me.TextBox349, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.TextBox354, Me.TextBox355, Me.TextBox356, Me.TextBox357, Me.TextBox358, Me.TextBox359, Me.TextBox360, Me.TextBox361, Me.TextBox362, Me.TextBox363, Me.TextBox364, Me.TextBox365, Me.TextBox366, Me.TextBox367, Me.TextBox368, Me.TextBox369, Me.TextBox370, Me.TextBox371, Me.TextBox372, Me.TextBox373, Me.TextBox374, Me.TextBox375, Me.TextBox376, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.TextBox410, Me.TextBox418, Me.TextBox434, Me.TextBox426, Me.TextBox394, Me.TextBox387, Me.TextBox388, Me.TextBox396, Me.TextBox395, Me.TextBox389, Me.TextBox390, Me.TextBox391, Me.TextBox392, Me.TextBox393, Me.TextBox404, Me.TextBox403, Me.TextBox397, Me.TextBox398, Me.TextBox399, Me.TextBox400, Me.TextBox401, Me.TextBox412, Me.TextBox411, Me.TextBox405, Me.TextBox406, Me.TextBox407, Me.TextBox408, Me.TextBox409, Me.TextBox420, Me.TextBox419, Me.TextBox413, Me.TextBox414, Me.TextBox415, Me.TextBox416, Me.TextBox417, Me.TextBox428, Me.TextBox427, Me.TextBox421, Me.TextBox422, Me.TextBox423, Me.TextBox424, Me.TextBox425, Me.TextBox436, Me.TextBox435, Me.TextBox429, Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.TextBox433, Me.TextBox445, Me.TextBox444, Me.TextBox437, Me.TextBox439, Me.TextBox440, Me.TextBox441, Me.TextBox442, Me.TextBox384, Me.TextBox380, Me.TextBox381, Me.TextBox382, Me.TextBox385, Me.TextBox386, Me.TextBox402, Me.TextBox446, Me.TextBox447, Me.TextBox448})
        Me.TableS015SemAL.KeepTogether = False
        Me.TableS015SemAL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TableS015SemAL.Name = "TableS015SemAL"
        tableGroup345.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup345.Name = "DetailGroup"
        Me.TableS015SemAL.RowGroups.Add(tableGroup345)
        Me.TableS015SemAL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.643741607666016R), Telerik.Reporting.Drawing.Unit.Cm(1.5399999618530273R))
    End Sub
End Class
End Namespace
