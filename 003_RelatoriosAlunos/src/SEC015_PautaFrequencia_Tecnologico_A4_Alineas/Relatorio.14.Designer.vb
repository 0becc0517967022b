Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart17()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim TableGroup139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup146 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup147 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup148 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup157 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup158 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup159 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Color = System.Drawing.Color.Black
        Me.TextBox80.Style.Font.Name = "Arial"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "= Fields.Al7"
        '
        'FormattingRule5
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule5.Style.Visible = False
        '
        'FormattingRule6
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde7Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule6.Style.Visible = False
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5, FormattingRule6})
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1952078342437744R)
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000020265579224R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.522090435028076R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000010132789612R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000040531158447R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8587502241134644R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox452)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox453)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox454)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox455)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox456)
        Me.Table5.Body.SetCellContent(0, 46, Me.TextBox457)
        Me.Table5.Body.SetCellContent(0, 45, Me.TextBox458)
        Me.Table5.Body.SetCellContent(0, 44, Me.TextBox459)
        Me.Table5.Body.SetCellContent(0, 42, Me.TextBox460)
        Me.Table5.Body.SetCellContent(0, 41, Me.TextBox461)
        Me.Table5.Body.SetCellContent(0, 40, Me.TextBox462)
        Me.Table5.Body.SetCellContent(0, 39, Me.TextBox463)
        Me.Table5.Body.SetCellContent(0, 38, Me.TextBox464)
        Me.Table5.Body.SetCellContent(0, 36, Me.TextBox465)
        Me.Table5.Body.SetCellContent(0, 35, Me.TextBox466)
        Me.Table5.Body.SetCellContent(0, 34, Me.TextBox467)
        Me.Table5.Body.SetCellContent(0, 33, Me.TextBox468)
        Me.Table5.Body.SetCellContent(0, 32, Me.TextBox469)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox470)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox471)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox472)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox473)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox474)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox475)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox476)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox477)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox478)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox479)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox480)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox481)
        Me.Table5.Body.SetCellContent(0, 20, Me.TextBox482)
        Me.Table5.Body.SetCellContent(0, 21, Me.TextBox483)
        Me.Table5.Body.SetCellContent(0, 22, Me.TextBox484)
        Me.Table5.Body.SetCellContent(0, 23, Me.TextBox485)
        Me.Table5.Body.SetCellContent(0, 24, Me.TextBox486)
        Me.Table5.Body.SetCellContent(0, 26, Me.TextBox487)
        Me.Table5.Body.SetCellContent(0, 27, Me.TextBox488)
        Me.Table5.Body.SetCellContent(0, 28, Me.TextBox489)
        Me.Table5.Body.SetCellContent(0, 29, Me.TextBox490)
        Me.Table5.Body.SetCellContent(0, 30, Me.TextBox491)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox492)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox493)
        Me.Table5.Body.SetCellContent(0, 19, Me.TextBox494)
        Me.Table5.Body.SetCellContent(0, 25, Me.TextBox495)
        Me.Table5.Body.SetCellContent(0, 31, Me.TextBox496)
        Me.Table5.Body.SetCellContent(0, 37, Me.TextBox497)
        Me.Table5.Body.SetCellContent(0, 43, Me.TextBox498)
        TableGroup109.ReportItem = Me.TextBox499
        TableGroup110.ReportItem = Me.TextBox500
        TableGroup113.Name = "Group6"
        TableGroup113.ReportItem = Me.TextBox501
        TableGroup114.Name = "Group4"
        TableGroup114.ReportItem = Me.TextBox502
        TableGroup115.Name = "Group8"
        TableGroup115.ReportItem = Me.TextBox503
        TableGroup116.Name = "Group11"
        TableGroup116.ReportItem = Me.TextBox504
        TableGroup117.Name = "Group14"
        TableGroup117.ReportItem = Me.TextBox505
        TableGroup118.Name = "Group47"
        TableGroup118.ReportItem = Me.TextBox506
        TableGroup112.ChildGroups.Add(TableGroup113)
        TableGroup112.ChildGroups.Add(TableGroup114)
        TableGroup112.ChildGroups.Add(TableGroup115)
        TableGroup112.ChildGroups.Add(TableGroup116)
        TableGroup112.ChildGroups.Add(TableGroup117)
        TableGroup112.ChildGroups.Add(TableGroup118)
        TableGroup112.Name = "Group3"
        TableGroup112.ReportItem = Me.TextBox507
        TableGroup111.ChildGroups.Add(TableGroup112)
        TableGroup111.ReportItem = Me.TextBox508
        TableGroup121.Name = "Group5"
        TableGroup121.ReportItem = Me.TextBox509
        TableGroup122.Name = "Group10"
        TableGroup122.ReportItem = Me.TextBox510
        TableGroup123.Name = "Group15"
        TableGroup123.ReportItem = Me.TextBox511
        TableGroup124.Name = "Group18"
        TableGroup124.ReportItem = Me.TextBox512
        TableGroup125.Name = "Group21"
        TableGroup125.ReportItem = Me.TextBox513
        TableGroup126.Name = "Group48"
        TableGroup126.ReportItem = Me.TextBox514
        TableGroup120.ChildGroups.Add(TableGroup121)
        TableGroup120.ChildGroups.Add(TableGroup122)
        TableGroup120.ChildGroups.Add(TableGroup123)
        TableGroup120.ChildGroups.Add(TableGroup124)
        TableGroup120.ChildGroups.Add(TableGroup125)
        TableGroup120.ChildGroups.Add(TableGroup126)
        TableGroup120.Name = "Group2"
        TableGroup120.ReportItem = Me.TextBox515
        TableGroup119.ChildGroups.Add(TableGroup120)
        TableGroup119.Name = "Group1"
        TableGroup119.ReportItem = Me.TextBox516
        TableGroup129.Name = "Group12"
        TableGroup129.ReportItem = Me.TextBox517
        TableGroup130.Name = "Group17"
        TableGroup130.ReportItem = Me.TextBox518
        TableGroup131.Name = "Group22"
        TableGroup131.ReportItem = Me.TextBox519
        TableGroup132.Name = "Group25"
        TableGroup132.ReportItem = Me.TextBox520
        TableGroup133.Name = "Group28"
        TableGroup133.ReportItem = Me.TextBox521
        TableGroup134.Name = "Group51"
        TableGroup134.ReportItem = Me.TextBox522
        TableGroup128.ChildGroups.Add(TableGroup129)
        TableGroup128.ChildGroups.Add(TableGroup130)
        TableGroup128.ChildGroups.Add(TableGroup131)
        TableGroup128.ChildGroups.Add(TableGroup132)
        TableGroup128.ChildGroups.Add(TableGroup133)
        TableGroup128.ChildGroups.Add(TableGroup134)
        TableGroup128.Name = "Group9"
        TableGroup128.ReportItem = Me.TextBox523
        TableGroup127.ChildGroups.Add(TableGroup128)
        TableGroup127.Name = "Group7"
        TableGroup127.ReportItem = Me.TextBox524
        TableGroup137.Name = "Group19"
        TableGroup137.ReportItem = Me.TextBox525
        TableGroup138.Name = "Group24"
        TableGroup138.ReportItem = Me.TextBox526
        TableGroup139.Name = "Group29"
        TableGroup139.ReportItem = Me.TextBox527
        TableGroup140.Name = "Group32"
        TableGroup140.ReportItem = Me.TextBox528
        TableGroup141.Name = "Group35"
        TableGroup141.ReportItem = Me.TextBox529
        TableGroup142.Name = "Group52"
        TableGroup142.ReportItem = Me.TextBox530
        TableGroup136.ChildGroups.Add(TableGroup137)
        TableGroup136.ChildGroups.Add(TableGroup138)
        TableGroup136.ChildGroups.Add(TableGroup139)
        TableGroup136.ChildGroups.Add(TableGroup140)
        TableGroup136.ChildGroups.Add(TableGroup141)
        TableGroup136.ChildGroups.Add(TableGroup142)
        TableGroup136.Name = "Group16"
        TableGroup136.ReportItem = Me.TextBox531
        TableGroup135.ChildGroups.Add(TableGroup136)
        TableGroup135.Name = "Group13"
        TableGroup135.ReportItem = Me.TextBox532
        TableGroup145.Name = "Group26"
        TableGroup145.ReportItem = Me.TextBox533
        TableGroup146.Name = "Group31"
        TableGroup146.ReportItem = Me.TextBox534
        TableGroup147.Name = "Group36"
        TableGroup147.ReportItem = Me.TextBox535
        TableGroup148.Name = "Group39"
        TableGroup148.ReportItem = Me.TextBox536
        TableGroup149.Name = "Group42"
        TableGroup149.ReportItem = Me.TextBox537
        TableGroup150.Name = "Group54"
        TableGroup150.ReportItem = Me.TextBox538
        TableGroup144.ChildGroups.Add(TableGroup145)
        TableGroup144.ChildGroups.Add(TableGroup146)
        TableGroup144.ChildGroups.Add(TableGroup147)
        TableGroup144.ChildGroups.Add(TableGroup148)
        TableGroup144.ChildGroups.Add(TableGroup149)
        TableGroup144.ChildGroups.Add(TableGroup150)
        TableGroup144.Name = "Group23"
        TableGroup144.ReportItem = Me.TextBox539
        TableGroup143.ChildGroups.Add(TableGroup144)
        TableGroup143.Name = "Group20"
        TableGroup143.ReportItem = Me.TextBox540
        TableGroup153.Name = "Group33"
        TableGroup153.ReportItem = Me.TextBox541
        TableGroup154.Name = "Group38"
        TableGroup154.ReportItem = Me.TextBox542
        TableGroup155.Name = "Group43"
        TableGroup155.ReportItem = Me.TextBox543
        TableGroup156.Name = "Group46"
        TableGroup156.ReportItem = Me.TextBox544
        TableGroup157.Name = "Group49"
        TableGroup157.ReportItem = Me.TextBox545
        TableGroup158.Name = "Group57"
        TableGroup158.ReportItem = Me.TextBox546
        TableGroup152.ChildGroups.Add(TableGroup153)
        TableGroup152.ChildGroups.Add(TableGroup154)
        TableGroup152.ChildGroups.Add(TableGroup155)
        TableGroup152.ChildGroups.Add(TableGroup156)
        TableGroup152.ChildGroups.Add(TableGroup157)
        TableGroup152.ChildGroups.Add(TableGroup158)
        TableGroup152.Name = "Group30"
        TableGroup152.ReportItem = Me.TextBox547
        TableGroup151.ChildGroups.Add(TableGroup152)
        TableGroup151.Name = "Group27"
        TableGroup151.ReportItem = Me.TextBox548
        TableGroup161.Name = "Group40"
        TableGroup161.ReportItem = Me.TextBox549
        TableGroup162.Name = "Group45"
        TableGroup162.ReportItem = Me.TextBox550
        TableGroup163.Name = "Group50"
        TableGroup163.ReportItem = Me.TextBox551
        TableGroup164.Name = "Group53"
        TableGroup164.ReportItem = Me.TextBox552
        TableGroup165.Name = "Group56"
        TableGroup165.ReportItem = Me.TextBox553
        TableGroup166.Name = "Group59"
        TableGroup166.ReportItem = Me.TextBox554
        TableGroup160.ChildGroups.Add(TableGroup161)
        TableGroup160.ChildGroups.Add(TableGroup162)
        TableGroup160.ChildGroups.Add(TableGroup163)
        TableGroup160.ChildGroups.Add(TableGroup164)
        TableGroup160.ChildGroups.Add(TableGroup165)
        TableGroup160.ChildGroups.Add(TableGroup166)
        TableGroup160.Name = "Group37"
        TableGroup160.ReportItem = Me.TextBox555
        TableGroup159.ChildGroups.Add(TableGroup160)
        TableGroup159.Name = "Group34"
        TableGroup159.ReportItem = Me.TextBox556
        TableGroup167.Name = "Group55"
        TableGroup167.ReportItem = Me.TextBox557
        TableGroup168.Name = "Group58"
        TableGroup168.ReportItem = Me.TextBox558
        TableGroup169.Name = "Group61"
        TableGroup169.ReportItem = Me.TextBox559
        Me.Table5.ColumnGroups.Add(TableGroup109)
        Me.Table5.ColumnGroups.Add(TableGroup110)
        Me.Table5.ColumnGroups.Add(TableGroup111)
        Me.Table5.ColumnGroups.Add(TableGroup119)
        Me.Table5.ColumnGroups.Add(TableGroup127)
        Me.Table5.ColumnGroups.Add(TableGroup135)
        Me.Table5.ColumnGroups.Add(TableGroup143)
        Me.Table5.ColumnGroups.Add(TableGroup151)
        Me.Table5.ColumnGroups.Add(TableGroup159)
        Me.Table5.ColumnGroups.Add(TableGroup167)
        Me.Table5.ColumnGroups.Add(TableGroup168)
        Me.Table5.ColumnGroups.Add(TableGroup169)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox452, Me.TextBox453, Me.TextBox454, Me.TextBox455, Me.TextBox456, Me.TextBox457, Me.TextBox458, Me.TextBox459, Me.TextBox460, Me.TextBox461, Me.TextBox462, Me.TextBox463, Me.TextBox464, Me.TextBox465, Me.TextBox466, Me.TextBox467, Me.TextBox468, Me.TextBox469, Me.TextBox470, Me.TextBox471, Me.TextBox472, Me.TextBox473, Me.TextBox474, Me.TextBox475, Me.TextBox476, Me.TextBox477, Me.TextBox478, Me.TextBox479, Me.TextBox480, Me.TextBox481, Me.TextBox482, Me.TextBox483, Me.TextBox484, Me.TextBox485, Me.TextBox486, Me.TextBox487, Me.TextBox488, Me.TextBox489, Me.TextBox490, Me.TextBox491, Me.TextBox492, Me.TextBox493, Me.TextBox494, Me.TextBox495, Me.TextBox496, Me.TextBox497, Me.TextBox498, Me.TextBox499, Me.TextBox500, Me.TextBox508, Me.TextBox507, Me.TextBox501, Me.TextBox502, Me.TextBox503, Me.TextBox504, Me.TextBox505, Me.TextBox506, Me.TextBox516, Me.TextBox515, Me.TextBox509, Me.TextBox510, Me.TextBox511, Me.TextBox512, Me.TextBox513, Me.TextBox514, Me.TextBox524, Me.TextBox523, Me.TextBox517, Me.TextBox518, Me.TextBox519, Me.TextBox520, Me.TextBox521, Me.TextBox522, Me.TextBox532, Me.TextBox531, Me.TextBox525, Me.TextBox526, Me.TextBox527, Me.TextBox528, Me.TextBox529, Me.TextBox530, Me.TextBox540, Me.TextBox539, Me.TextBox533, Me.TextBox534, Me.TextBox535, Me.TextBox536, Me.TextBox537, Me.TextBox538, Me.TextBox548, Me.TextBox547, Me.TextBox541, Me.TextBox542, Me.TextBox543, Me.TextBox544, Me.TextBox545, Me.TextBox546, Me.TextBox556, Me.TextBox555, Me.TextBox549, Me.TextBox550, Me.TextBox551, Me.TextBox552, Me.TextBox553, Me.TextBox554, Me.TextBox557, Me.TextBox558, Me.TextBox559})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19520771503448486R))
        Me.Table5.Name = "Table5"
        DetailGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailGroup5.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(DetailGroup5)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68083381652832R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
    End Sub
End Class
End Namespace
