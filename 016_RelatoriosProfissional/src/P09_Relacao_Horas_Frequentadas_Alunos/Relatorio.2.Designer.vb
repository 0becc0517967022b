Namespace P09_Relacao_Horas_Frequentadas_Alunos
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox61
        '
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000619888306), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Green
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "T"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "H"
        '
        'txtDisc13
        '
        Me.txtDisc13.Name = "txtDisc13"
        Me.txtDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300001621246338), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtDisc13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc13.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13.StyleName = ""
        Me.txtDisc13.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Green
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "T"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.StyleName = ""
        Me.TextBox74.Value = "H"
        '
        'txtDisc14
        '
        Me.txtDisc14.Name = "txtDisc14"
        Me.txtDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300001621246338), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtDisc14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc14.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14.StyleName = ""
        Me.txtDisc14.Value = ""
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.Color = System.Drawing.Color.Green
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "T"
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.StyleName = ""
        Me.TextBox79.Value = "H"
        '
        'txtDisc15
        '
        Me.txtDisc15.Name = "txtDisc15"
        Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300001621246338), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtDisc15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc15.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15.StyleName = ""
        Me.txtDisc15.Value = ""
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8735423684120178), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.Color = System.Drawing.Color.Green
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox76.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "T"
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9264591336250305), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox84.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.Value = "H"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000013828277588), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.StyleName = ""
        Me.TextBox78.Value = "TOTAL"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5997980833053589R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.GroupFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.GroupFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.GroupFooterSection1.Style.Visible = False
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999996423721313R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.910001754760742R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699991464614868R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5600001215934753R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699991464614868R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699991464614868R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699991464614868R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699997425079346R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.869998574256897R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9300001859664917R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)))
        '
        'Table2.Body
        '
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox90)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox120)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox119)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox89)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox122)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox92)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox94)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox96)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox98)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox100)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox102)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox104)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox106)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox108)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox110)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox112)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox113)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox117)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox93)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox95)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox97)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox99)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox101)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox103)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox105)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox107)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox109)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox111)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox121)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox114)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox116)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox174)
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox88)
        '
        'group1
        '
        group1.ReportItem = Me.TextBox123
        '
        'tableGroup1
        '
        tableGroup1.ReportItem = Me.TextBox91
        '
        'tableGroup3
        '
        tableGroup3.Name = "Group3"
        tableGroup3.ReportItem = Me.TextBox124
        '
        'tableGroup5
        '
        tableGroup5.Name = "Group5"
        tableGroup5.ReportItem = Me.TextBox125
        '
        'tableGroup2
        '
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.ChildGroups.Add(tableGroup5)
        tableGroup2.ReportItem = Me.txtDisc16
        '
        'tableGroup7
        '
        tableGroup7.Name = "Group7"
        tableGroup7.ReportItem = Me.TextBox127
        '
        'tableGroup9
        '
        tableGroup9.Name = "Group9"
        tableGroup9.ReportItem = Me.TextBox128
        '
        'tableGroup6
        '
        tableGroup6.ChildGroups.Add(tableGroup7)
        tableGroup6.ChildGroups.Add(tableGroup9)
        tableGroup6.Name = "Group6"
        tableGroup6.ReportItem = Me.txtDisc17
        '
        'tableGroup11
        '
        tableGroup11.Name = "Group11"
        tableGroup11.ReportItem = Me.TextBox130
        '
        'tableGroup13
        '
        tableGroup13.Name = "Group13"
        tableGroup13.ReportItem = Me.TextBox131
        '
        'tableGroup10
        '
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.ChildGroups.Add(tableGroup13)
        tableGroup10.Name = "Group10"
        tableGroup10.ReportItem = Me.txtDisc18
        '
        'tableGroup8
        '
        tableGroup8.Name = "Group8"
        tableGroup8.ReportItem = Me.TextBox133
        '
        'tableGroup14
        '
        tableGroup14.Name = "Group14"
        tableGroup14.ReportItem = Me.TextBox134
        '
        'tableGroup4
        '
        tableGroup4.ChildGroups.Add(tableGroup8)
        tableGroup4.ChildGroups.Add(tableGroup14)
        tableGroup4.Name = "Group4"
        tableGroup4.ReportItem = Me.txtDisc19
        '
        'tableGroup15
        '
        tableGroup15.Name = "Group15"
        tableGroup15.ReportItem = Me.TextBox136
        '
        'tableGroup17
        '
        tableGroup17.Name = "Group17"
        tableGroup17.ReportItem = Me.TextBox137
        '
        'tableGroup12
        '
        tableGroup12.ChildGroups.Add(tableGroup15)
        tableGroup12.ChildGroups.Add(tableGroup17)
        tableGroup12.Name = "Group12"
        tableGroup12.ReportItem = Me.txtDisc20
        '
        'tableGroup18
        '
        tableGroup18.Name = "Group18"
        tableGroup18.ReportItem = Me.TextBox139
        '
        'tableGroup20
        '
        tableGroup20.Name = "Group20"
        tableGroup20.ReportItem = Me.TextBox140
        '
        'tableGroup16
        '
        tableGroup16.ChildGroups.Add(tableGroup18)
        tableGroup16.ChildGroups.Add(tableGroup20)
        tableGroup16.Name = "Group16"
        tableGroup16.ReportItem = Me.txtDisc21
        '
        'tableGroup21
        '
        tableGroup21.Name = "Group21"
        tableGroup21.ReportItem = Me.TextBox142
        '
        'tableGroup23
        '
        tableGroup23.Name = "Group23"
        tableGroup23.ReportItem = Me.TextBox143
        '
        'tableGroup19
        '
        tableGroup19.ChildGroups.Add(tableGroup21)
        tableGroup19.ChildGroups.Add(tableGroup23)
        tableGroup19.Name = "Group19"
        tableGroup19.ReportItem = Me.txtDisc22
        '
        'tableGroup24
        '
        tableGroup24.Name = "Group24"
        tableGroup24.ReportItem = Me.TextBox145
        '
        'tableGroup26
        '
        tableGroup26.Name = "Group26"
        tableGroup26.ReportItem = Me.TextBox146
        '
        'tableGroup22
        '
        tableGroup22.ChildGroups.Add(tableGroup24)
        tableGroup22.ChildGroups.Add(tableGroup26)
        tableGroup22.Name = "Group22"
        tableGroup22.ReportItem = Me.txtDisc23
        '
        'tableGroup27
        '
        tableGroup27.Name = "Group27"
        tableGroup27.ReportItem = Me.TextBox148
        '
        'tableGroup29
        '
        tableGroup29.Name = "Group29"
        tableGroup29.ReportItem = Me.TextBox149
        '
        'tableGroup25
        '
        tableGroup25.ChildGroups.Add(tableGroup27)
        tableGroup25.ChildGroups.Add(tableGroup29)
        tableGroup25.Name = "Group25"
        tableGroup25.ReportItem = Me.txtDisc24
        '
        'tableGroup30
        '
        tableGroup30.Name = "Group30"
        tableGroup30.ReportItem = Me.TextBox151
        '
        'tableGroup32
        '
        tableGroup32.Name = "Group32"
        tableGroup32.ReportItem = Me.TextBox152
        '
        'tableGroup28
        '
        tableGroup28.ChildGroups.Add(tableGroup30)
        tableGroup28.ChildGroups.Add(tableGroup32)
        tableGroup28.Name = "Group28"
        tableGroup28.ReportItem = Me.txtDisc25
        '
        'tableGroup33
        '
        tableGroup33.Name = "Group33"
        tableGroup33.ReportItem = Me.TextBox154
        '
        'tableGroup35
        '
        tableGroup35.Name = "Group35"
        tableGroup35.ReportItem = Me.TextBox155
        '
        'tableGroup31
        '
        tableGroup31.ChildGroups.Add(tableGroup33)
        tableGroup31.ChildGroups.Add(tableGroup35)
        tableGroup31.Name = "Group31"
        tableGroup31.ReportItem = Me.txtDisc26
        '
        'tableGroup36
        '
        tableGroup36.Name = "Group36"
        tableGroup36.ReportItem = Me.TextBox157
        '
        'tableGroup38
        '
        tableGroup38.Name = "Group38"
        tableGroup38.ReportItem = Me.TextBox158
        '
        'tableGroup34
        '
        tableGroup34.ChildGroups.Add(tableGroup36)
        tableGroup34.ChildGroups.Add(tableGroup38)
        tableGroup34.Name = "Group34"
        tableGroup34.ReportItem = Me.txtDisc27
        '
        'tableGroup39
        '
        tableGroup39.Name = "Group39"
        tableGroup39.ReportItem = Me.TextBox160
        '
        'tableGroup41
        '
        tableGroup41.Name = "Group41"
        tableGroup41.ReportItem = Me.TextBox161
        '
        'tableGroup37
        '
        tableGroup37.ChildGroups.Add(tableGroup39)
        tableGroup37.ChildGroups.Add(tableGroup41)
        tableGroup37.Name = "Group37"
        tableGroup37.ReportItem = Me.txtDisc28
        '
        'tableGroup42
        '
        tableGroup42.Name = "Group42"
        tableGroup42.ReportItem = Me.TextBox163
        '
        'tableGroup44
        '
        tableGroup44.Name = "Group44"
        tableGroup44.ReportItem = Me.TextBox164
        '
        'tableGroup40
        '
        tableGroup40.ChildGroups.Add(tableGroup42)
        tableGroup40.ChildGroups.Add(tableGroup44)
        tableGroup40.Name = "Group40"
        tableGroup40.ReportItem = Me.txtDisc29
        '
        'tableGroup45
        '
        tableGroup45.Name = "Group45"
        tableGroup45.ReportItem = Me.TextBox166
        '
        'tableGroup47
        '
        tableGroup47.Name = "Group47"
        tableGroup47.ReportItem = Me.TextBox167
        '
        'tableGroup43
        '
        tableGroup43.ChildGroups.Add(tableGroup45)
        tableGroup43.ChildGroups.Add(tableGroup47)
        tableGroup43.Name = "Group43"
        tableGroup43.ReportItem = Me.txtDisc30
        '
        'tableGroup48
        '
        tableGroup48.Name = "Group48"
        tableGroup48.ReportItem = Me.TextBox169
        '
        'tableGroup50
        '
        tableGroup50.Name = "Group50"
        tableGroup50.ReportItem = Me.TextBox170
        '
        'tableGroup46
        '
        tableGroup46.ChildGroups.Add(tableGroup48)
        tableGroup46.ChildGroups.Add(tableGroup50)
        tableGroup46.Name = "Group46"
        tableGroup46.ReportItem = Me.TextBox171
        '
        'Table2.ColumnGroups
        '
        Me.Table2.ColumnGroups.Add(group1)
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(tableGroup2)
        Me.Table2.ColumnGroups.Add(tableGroup6)
        Me.Table2.ColumnGroups.Add(tableGroup10)
        Me.Table2.ColumnGroups.Add(tableGroup4)
        Me.Table2.ColumnGroups.Add(tableGroup12)
        Me.Table2.ColumnGroups.Add(tableGroup16)
        Me.Table2.ColumnGroups.Add(tableGroup19)
        Me.Table2.ColumnGroups.Add(tableGroup22)
        Me.Table2.ColumnGroups.Add(tableGroup25)
        Me.Table2.ColumnGroups.Add(tableGroup28)
        Me.Table2.ColumnGroups.Add(tableGroup31)
        Me.Table2.ColumnGroups.Add(tableGroup34)
        Me.Table2.ColumnGroups.Add(tableGroup37)
        Me.Table2.ColumnGroups.Add(tableGroup40)
        Me.Table2.ColumnGroups.Add(tableGroup43)
        Me.Table2.ColumnGroups.Add(tableGroup46)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox90, Me.TextBox120, Me.TextBox119, Me.TextBox89, Me.TextBox122, Me.TextBox92, Me.TextBox94, Me.TextBox96, Me.TextBox98, Me.TextBox100, Me.TextBox102, Me.TextBox104, Me.TextBox106, Me.TextBox108, Me.TextBox110, Me.TextBox112, Me.TextBox113, Me.TextBox115, Me.TextBox117, Me.TextBox93, Me.TextBox95, Me.TextBox97, Me.TextBox99, Me.TextBox101, Me.TextBox103, Me.TextBox105, Me.TextBox107, Me.TextBox109, Me.TextBox111, Me.TextBox121, Me.TextBox114, Me.TextBox116, Me.TextBox174, Me.TextBox88, Me.TextBox123, Me.TextBox91, Me.txtDisc16, Me.TextBox124, Me.TextBox125, Me.txtDisc17, Me.TextBox127, Me.TextBox128, Me.txtDisc18, Me.TextBox130, Me.TextBox131, Me.txtDisc19, Me.TextBox133, Me.TextBox134, Me.txtDisc20, Me.TextBox136, Me.TextBox137, Me.txtDisc21, Me.TextBox139, Me.TextBox140, Me.txtDisc22, Me.TextBox142, Me.TextBox143, Me.txtDisc23, Me.TextBox145, Me.TextBox146, Me.txtDisc24, Me.TextBox148, Me.TextBox149, Me.txtDisc25, Me.TextBox151, Me.TextBox152, Me.txtDisc26, Me.TextBox154, Me.TextBox155, Me.txtDisc27, Me.TextBox157, Me.TextBox158, Me.txtDisc28, Me.TextBox160, Me.TextBox161, Me.txtDisc29, Me.TextBox163, Me.TextBox164, Me.txtDisc30, Me.TextBox166, Me.TextBox167, Me.TextBox171, Me.TextBox169, Me.TextBox170})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.0465263967680585E-08R))
        Me.Table2.Name = "Table2"
        '
        'DetailGroup
        '
        DetailGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailGroup.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(DetailGroup)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.65999412536621R), Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R))
        Me.Table2.Style.Visible = True

    End Sub

End Class
End Namespace
