Partial Class P52
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart7()
        Dim TableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        'Table16
        '
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R)))
        Me.Table16.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.50000035762786865R)))
        Me.Table16.Body.SetCellContent(0, 0, Me.TextBox61)
        Me.Table16.Body.SetCellContent(0, 1, Me.TextBox62)
        Me.Table16.Body.SetCellContent(0, 2, Me.TextBox63)
        Me.Table16.Body.SetCellContent(0, 3, Me.TextBox64)
        Me.Table16.Body.SetCellContent(0, 4, Me.TextBox65)
        Me.Table16.Body.SetCellContent(0, 5, Me.TextBox66)
        Me.Table16.Body.SetCellContent(0, 7, Me.TextBox67)
        Me.Table16.Body.SetCellContent(0, 6, Me.TextBox68)
        Me.Table16.Body.SetCellContent(0, 8, Me.TextBox69)
        Me.Table16.Body.SetCellContent(0, 9, Me.TextBox70)
        Me.Table16.Body.SetCellContent(0, 10, Me.TextBox71)
        Me.Table16.Body.SetCellContent(0, 11, Me.TextBox72)
        Me.Table16.Body.SetCellContent(0, 12, Me.TextBox73)
        Me.Table16.Body.SetCellContent(0, 13, Me.TextBox74)
        Me.Table16.Body.SetCellContent(0, 14, Me.TextBox137)
        Me.Table16.Body.SetCellContent(0, 15, Me.TextBox141)
        Me.Table16.Body.SetCellContent(0, 16, Me.TextBox142)
        Me.Table16.Body.SetCellContent(0, 17, Me.TextBox144)
        Me.Table16.Body.SetCellContent(0, 18, Me.TextBox145)
        Me.Table16.Body.SetCellContent(0, 19, Me.TextBox146)
        Me.Table16.Body.SetCellContent(0, 20, Me.TextBox147)
        Me.Table16.Body.SetCellContent(0, 21, Me.TextBox148)
        Me.Table16.Body.SetCellContent(0, 22, Me.TextBox149)
        Me.Table16.Body.SetCellContent(0, 23, Me.TextBox150)
        Me.Table16.Body.SetCellContent(0, 24, Me.TextBox151)
        Me.Table16.Body.SetCellContent(0, 25, Me.TextBox152)
        Me.Table16.Body.SetCellContent(0, 26, Me.TextBox153)
        Me.Table16.Body.SetCellContent(0, 27, Me.TextBox154)
        Me.Table16.Body.SetCellContent(0, 28, Me.TextBox155)
        Me.Table16.Body.SetCellContent(0, 29, Me.TextBox156)
        Me.Table16.Body.SetCellContent(0, 30, Me.TextBox157)
        Me.Table16.Body.SetCellContent(0, 31, Me.TextBox158)
        Me.Table16.Body.SetCellContent(0, 32, Me.TextBox159)
        Me.Table16.Body.SetCellContent(0, 33, Me.TextBox160)
        Me.Table16.Body.SetCellContent(0, 34, Me.TextBox161)
        Me.Table16.Body.SetCellContent(0, 35, Me.TextBox162)
        Me.Table16.Body.SetCellContent(0, 36, Me.TextBox163)
        TableGroup59.Name = "group59"
        TableGroup62.Name = "group62"
        TableGroup63.Name = "group63"
        TableGroup66.Name = "group66"
        TableGroup67.Name = "group67"
        TableGroup70.Name = "group70"
        TableGroup71.Name = "group71"
        TableGroup74.Name = "group74"
        TableGroup75.Name = "group75"
        TableGroup78.Name = "group78"
        TableGroup79.Name = "group79"
        TableGroup82.Name = "group82"
        TableGroup83.Name = "group83"
        TableGroup86.Name = "group86"
        TableGroup87.Name = "group87"
        TableGroup90.Name = "group90"
        TableGroup91.Name = "group91"
        TableGroup94.Name = "group94"
        TableGroup95.Name = "group95"
        TableGroup98.Name = "group98"
        TableGroup99.Name = "group99"
        TableGroup102.Name = "group102"
        TableGroup103.Name = "group103"
        TableGroup106.Name = "group106"
        TableGroup107.Name = "group107"
        TableGroup110.Name = "group110"
        TableGroup111.Name = "group111"
        TableGroup114.Name = "group114"
        TableGroup115.Name = "group115"
        TableGroup118.Name = "group118"
        TableGroup119.Name = "group119"
        TableGroup122.Name = "group122"
        TableGroup123.Name = "group123"
        TableGroup126.Name = "group126"
        TableGroup127.Name = "group127"
        TableGroup130.Name = "group130"
        TableGroup137.Name = "group137"
        Me.Table16.ColumnGroups.Add(TableGroup59)
        Me.Table16.ColumnGroups.Add(TableGroup62)
        Me.Table16.ColumnGroups.Add(TableGroup63)
        Me.Table16.ColumnGroups.Add(TableGroup66)
        Me.Table16.ColumnGroups.Add(TableGroup67)
        Me.Table16.ColumnGroups.Add(TableGroup70)
        Me.Table16.ColumnGroups.Add(TableGroup71)
        Me.Table16.ColumnGroups.Add(TableGroup74)
        Me.Table16.ColumnGroups.Add(TableGroup75)
        Me.Table16.ColumnGroups.Add(TableGroup78)
        Me.Table16.ColumnGroups.Add(TableGroup79)
        Me.Table16.ColumnGroups.Add(TableGroup82)
        Me.Table16.ColumnGroups.Add(TableGroup83)
        Me.Table16.ColumnGroups.Add(TableGroup86)
        Me.Table16.ColumnGroups.Add(TableGroup87)
        Me.Table16.ColumnGroups.Add(TableGroup90)
        Me.Table16.ColumnGroups.Add(TableGroup91)
        Me.Table16.ColumnGroups.Add(TableGroup94)
        Me.Table16.ColumnGroups.Add(TableGroup95)
        Me.Table16.ColumnGroups.Add(TableGroup98)
        Me.Table16.ColumnGroups.Add(TableGroup99)
        Me.Table16.ColumnGroups.Add(TableGroup102)
        Me.Table16.ColumnGroups.Add(TableGroup103)
        Me.Table16.ColumnGroups.Add(TableGroup106)
        Me.Table16.ColumnGroups.Add(TableGroup107)
        Me.Table16.ColumnGroups.Add(TableGroup110)
        Me.Table16.ColumnGroups.Add(TableGroup111)
        Me.Table16.ColumnGroups.Add(TableGroup114)
        Me.Table16.ColumnGroups.Add(TableGroup115)
        Me.Table16.ColumnGroups.Add(TableGroup118)
        Me.Table16.ColumnGroups.Add(TableGroup119)
        Me.Table16.ColumnGroups.Add(TableGroup122)
        Me.Table16.ColumnGroups.Add(TableGroup123)
        Me.Table16.ColumnGroups.Add(TableGroup126)
        Me.Table16.ColumnGroups.Add(TableGroup127)
        Me.Table16.ColumnGroups.Add(TableGroup130)
        Me.Table16.ColumnGroups.Add(TableGroup137)
        Me.Table16.ColumnHeadersPrintOnEveryPage = True
        Me.Table16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Table16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox137, Me.TextBox141, Me.TextBox142, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163})
        Me.Table16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table16.Name = "Table16"
        TableGroup138.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup138.Name = "detailTableGroup"
        Me.Table16.RowGroups.Add(TableGroup138)
        Me.Table16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.000015258789062R), Telerik.Reporting.Drawing.Unit.Cm(0.50000035762786865R))
        Me.Table16.Style.Visible = True

    End Sub

End Class
