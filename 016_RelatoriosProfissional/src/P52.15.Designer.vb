Partial Class P52
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - 
    '''do not change the following procedure 
    '''contents with the code editor
    '''</summary>
    Private Sub InitializeComponentPart15()
        Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup134 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup135 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'Table9
        '
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table9.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R)))
        Me.Table9.Body.SetCellContent(0, 0, Me.TextBox167)
        Me.Table9.Body.SetCellContent(0, 1, Me.TextBox168)
        Me.Table9.Body.SetCellContent(0, 2, Me.TextBox169)
        Me.Table9.Body.SetCellContent(0, 3, Me.TextBox170)
        Me.Table9.Body.SetCellContent(0, 4, Me.TextBox171)
        Me.Table9.Body.SetCellContent(0, 5, Me.TextBox172)
        Me.Table9.Body.SetCellContent(0, 7, Me.TextBox173)
        Me.Table9.Body.SetCellContent(0, 6, Me.TextBox174)
        Me.Table9.Body.SetCellContent(0, 8, Me.TextBox175)
        Me.Table9.Body.SetCellContent(0, 9, Me.TextBox176)
        Me.Table9.Body.SetCellContent(0, 10, Me.TextBox177)
        Me.Table9.Body.SetCellContent(0, 11, Me.TextBox179)
        Me.Table9.Body.SetCellContent(0, 12, Me.TextBox180)
        Me.Table9.Body.SetCellContent(0, 13, Me.TextBox181)
        Me.Table9.Body.SetCellContent(0, 14, Me.TextBox182)
        Me.Table9.Body.SetCellContent(0, 15, Me.TextBox183)
        Me.Table9.Body.SetCellContent(0, 16, Me.TextBox184)
        Me.Table9.Body.SetCellContent(0, 17, Me.TextBox185)
        Me.Table9.Body.SetCellContent(0, 18, Me.TextBox186)
        Me.Table9.Body.SetCellContent(0, 19, Me.TextBox187)
        Me.Table9.Body.SetCellContent(0, 20, Me.TextBox188)
        Me.Table9.Body.SetCellContent(0, 21, Me.TextBox189)
        Me.Table9.Body.SetCellContent(0, 22, Me.TextBox191)
        Me.Table9.Body.SetCellContent(0, 23, Me.TextBox192)
        Me.Table9.Body.SetCellContent(0, 24, Me.TextBox193)
        Me.Table9.Body.SetCellContent(0, 25, Me.TextBox194)
        Me.Table9.Body.SetCellContent(0, 26, Me.TextBox195)
        Me.Table9.Body.SetCellContent(0, 27, Me.TextBox196)
        Me.Table9.Body.SetCellContent(0, 28, Me.TextBox197)
        Me.Table9.Body.SetCellContent(0, 29, Me.TextBox198)
        Me.Table9.Body.SetCellContent(0, 30, Me.TextBox199)
        Me.Table9.Body.SetCellContent(0, 31, Me.TextBox200)
        Me.Table9.Body.SetCellContent(0, 32, Me.TextBox201)
        Me.Table9.Body.SetCellContent(0, 33, Me.TextBox202)
        Me.Table9.Body.SetCellContent(0, 34, Me.TextBox203)
        Me.Table9.Body.SetCellContent(0, 35, Me.TextBox204)
        Me.Table9.Body.SetCellContent(0, 36, Me.TextBox205)
        Me.Table9.Body.SetCellContent(0, 37, Me.TextBox206)
        Me.Table9.Body.SetCellContent(0, 38, Me.TextBox207)
        Me.Table9.Body.SetCellContent(0, 39, Me.TextBox208)
        tableGroup59.Name = "group59"
        tableGroup62.Name = "group62"
        tableGroup63.Name = "group63"
        tableGroup66.Name = "group66"
        tableGroup67.Name = "group67"
        tableGroup70.Name = "group70"
        tableGroup71.Name = "group71"
        tableGroup74.Name = "group74"
        tableGroup75.Name = "group75"
        tableGroup78.Name = "group78"
        tableGroup79.Name = "group79"
        tableGroup82.Name = "group82"
        tableGroup83.Name = "group83"
        tableGroup86.Name = "group86"
        tableGroup87.Name = "group87"
        tableGroup90.Name = "group90"
        tableGroup91.Name = "group91"
        tableGroup94.Name = "group94"
        tableGroup95.Name = "group95"
        tableGroup98.Name = "group98"
        tableGroup99.Name = "group99"
        tableGroup102.Name = "group102"
        tableGroup103.Name = "group103"
        tableGroup106.Name = "group106"
        tableGroup107.Name = "group107"
        tableGroup110.Name = "group110"
        tableGroup111.Name = "group111"
        tableGroup114.Name = "group114"
        tableGroup115.Name = "group115"
        tableGroup118.Name = "group118"
        tableGroup119.Name = "group119"
        tableGroup122.Name = "group122"
        tableGroup123.Name = "group123"
        tableGroup126.Name = "group126"
        tableGroup127.Name = "group127"
        tableGroup130.Name = "group130"
        tableGroup131.Name = "group131"
        tableGroup134.Name = "group134"
        tableGroup135.Name = "group135"
        tableGroup138.Name = "group138"
        Me.Table9.ColumnGroups.Add(tableGroup59)
        Me.Table9.ColumnGroups.Add(tableGroup62)
        Me.Table9.ColumnGroups.Add(tableGroup63)
        Me.Table9.ColumnGroups.Add(tableGroup66)
        Me.Table9.ColumnGroups.Add(tableGroup67)
        Me.Table9.ColumnGroups.Add(tableGroup70)
        Me.Table9.ColumnGroups.Add(tableGroup71)
        Me.Table9.ColumnGroups.Add(tableGroup74)
        Me.Table9.ColumnGroups.Add(tableGroup75)
        Me.Table9.ColumnGroups.Add(tableGroup78)
        Me.Table9.ColumnGroups.Add(tableGroup79)
        Me.Table9.ColumnGroups.Add(tableGroup82)
        Me.Table9.ColumnGroups.Add(tableGroup83)
        Me.Table9.ColumnGroups.Add(tableGroup86)
        Me.Table9.ColumnGroups.Add(tableGroup87)
        Me.Table9.ColumnGroups.Add(tableGroup90)
        Me.Table9.ColumnGroups.Add(tableGroup91)
        Me.Table9.ColumnGroups.Add(tableGroup94)
        Me.Table9.ColumnGroups.Add(tableGroup95)
        Me.Table9.ColumnGroups.Add(tableGroup98)
        Me.Table9.ColumnGroups.Add(tableGroup99)
        Me.Table9.ColumnGroups.Add(tableGroup102)
        Me.Table9.ColumnGroups.Add(tableGroup103)
        Me.Table9.ColumnGroups.Add(tableGroup106)
        Me.Table9.ColumnGroups.Add(tableGroup107)
        Me.Table9.ColumnGroups.Add(tableGroup110)
        Me.Table9.ColumnGroups.Add(tableGroup111)
        Me.Table9.ColumnGroups.Add(tableGroup114)
        Me.Table9.ColumnGroups.Add(tableGroup115)
        Me.Table9.ColumnGroups.Add(tableGroup118)
        Me.Table9.ColumnGroups.Add(tableGroup119)
        Me.Table9.ColumnGroups.Add(tableGroup122)
        Me.Table9.ColumnGroups.Add(tableGroup123)
        Me.Table9.ColumnGroups.Add(tableGroup126)
        Me.Table9.ColumnGroups.Add(tableGroup127)
        Me.Table9.ColumnGroups.Add(tableGroup130)
        Me.Table9.ColumnGroups.Add(tableGroup131)
        Me.Table9.ColumnGroups.Add(tableGroup134)
        Me.Table9.ColumnGroups.Add(tableGroup135)
        Me.Table9.ColumnGroups.Add(tableGroup138)
        Me.Table9.ColumnHeadersPrintOnEveryPage = True
        Me.Table9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Table9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox207, Me.TextBox208})
        Me.Table9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.00002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table9.Name = "Table9"
        tableGroup196.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup196.Name = "detailTableGroup"
        Me.Table9.RowGroups.Add(tableGroup196)
        Me.Table9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R))
        Me.Table9.Style.Visible = True

    End Sub

End Class
