Partial Class EFA016_MapaFaltasModulos
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"
    Private Sub InitializeComponentPart5()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()

        'Table2
        '
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox56)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox58)
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox71)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox39)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox79)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox84)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox88)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox93)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox103)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox106)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox109)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox112)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox118)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox67
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox68
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox92
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox60
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox122
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox76
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group2)
        tableGroup2.ChildGroups.Add(group16)
        tableGroup2.ChildGroups.Add(group18)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.txtDisc6
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox69
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox61
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox82
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox87
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group6)
        group1.ChildGroups.Add(group20)
        group1.ChildGroups.Add(group22)
        group1.Name = "group1"
        group1.ReportItem = Me.txtDisc7
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox72
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox62
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox91
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox99
        group5.ChildGroups.Add(group7)
        group5.ChildGroups.Add(group9)
        group5.ChildGroups.Add(group26)
        group5.ChildGroups.Add(group40)
        group5.Name = "group5"
        group5.ReportItem = Me.txtDisc8
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox75
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox63
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox105
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox108
        group8.ChildGroups.Add(group10)
        group8.ChildGroups.Add(group12)
        group8.ChildGroups.Add(group42)
        group8.ChildGroups.Add(group44)
        group8.Name = "group8"
        group8.ReportItem = Me.txtDisc9
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox78
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox64
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox111
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox114
        group11.ChildGroups.Add(group13)
        group11.ChildGroups.Add(group15)
        group11.ChildGroups.Add(group46)
        group11.ChildGroups.Add(group48)
        group11.Name = "group11"
        group11.ReportItem = Me.txtDisc10
        Me.Table2.ColumnGroups.Add(tableGroup)
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(tableGroup2)
        Me.Table2.ColumnGroups.Add(group1)
        Me.Table2.ColumnGroups.Add(group5)
        Me.Table2.ColumnGroups.Add(group8)
        Me.Table2.ColumnGroups.Add(group11)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.TextBox44, Me.TextBox46, Me.TextBox49, Me.TextBox51, Me.TextBox53, Me.TextBox54, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox71, Me.TextBox39, Me.TextBox79, Me.TextBox84, Me.TextBox88, Me.TextBox93, Me.TextBox103, Me.TextBox106, Me.TextBox109, Me.TextBox112, Me.TextBox115, Me.TextBox118, Me.TextBox67, Me.TextBox68, Me.txtDisc6, Me.TextBox92, Me.TextBox60, Me.TextBox122, Me.TextBox76, Me.txtDisc7, Me.TextBox69, Me.TextBox61, Me.TextBox82, Me.TextBox87, Me.txtDisc8, Me.TextBox72, Me.TextBox62, Me.TextBox91, Me.TextBox99, Me.txtDisc9, Me.TextBox75, Me.TextBox63, Me.TextBox105, Me.TextBox108, Me.txtDisc10, Me.TextBox78, Me.TextBox64, Me.TextBox111, Me.TextBox114})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table2.Name = "Table2"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(detailTableGroup)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700008392333984R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'EFA016_MapaFaltasModulos
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EFA004"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    #End Region
End Class
