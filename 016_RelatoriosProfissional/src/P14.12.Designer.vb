Partial Class P14
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart12()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'txtMod_2_37
        '
        Me.txtMod_2_37.Name = "txtMod_2_37"
        Me.txtMod_2_37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_37.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_37.StyleName = ""
        Me.txtMod_2_37.Value = ""
        '
        'txtMod_2_38
        '
        Me.txtMod_2_38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_38.Name = "txtMod_2_38"
        Me.txtMod_2_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_38.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_38.StyleName = ""
        Me.txtMod_2_38.Value = ""
        '
        'txtMod_2_39
        '
        Me.txtMod_2_39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_39.Name = "txtMod_2_39"
        Me.txtMod_2_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_39.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_39.StyleName = ""
        Me.txtMod_2_39.Value = ""
        '
        'txtMod_2_40
        '
        Me.txtMod_2_40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.28999710083008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_40.Name = "txtMod_2_40"
        Me.txtMod_2_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_40.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_40.StyleName = ""
        Me.txtMod_2_40.Value = ""
        '
        'txtMod_2_41
        '
        Me.txtMod_2_41.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_41.Name = "txtMod_2_41"
        Me.txtMod_2_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_41.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_41.StyleName = ""
        Me.txtMod_2_41.Value = ""
        '
        'txtMod_2_42
        '
        Me.txtMod_2_42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.769996643066406R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_42.Name = "txtMod_2_42"
        Me.txtMod_2_42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_42.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_42.StyleName = ""
        Me.txtMod_2_42.Value = ""
        '
        'txtMod_2_43
        '
        Me.txtMod_2_43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5099983215332R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_43.Name = "txtMod_2_43"
        Me.txtMod_2_43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_43.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_43.StyleName = ""
        Me.txtMod_2_43.Value = ""
        '
        'txtMod_2_44
        '
        Me.txtMod_2_44.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.25R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_44.Name = "txtMod_2_44"
        Me.txtMod_2_44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_44.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_44.StyleName = ""
        Me.txtMod_2_44.Value = ""
        '
        'txtMod_2_45
        '
        Me.txtMod_2_45.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.98999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_45.Name = "txtMod_2_45"
        Me.txtMod_2_45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_45.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_45.StyleName = ""
        Me.txtMod_2_45.Value = ""
        '
        'txtMod_2_46
        '
        Me.txtMod_2_46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.72999954223633R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_46.Name = "txtMod_2_46"
        Me.txtMod_2_46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_46.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_46.StyleName = ""
        Me.txtMod_2_46.Value = ""
        '
        'txtMod_2_47
        '
        Me.txtMod_2_47.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.46999740600586R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_47.Name = "txtMod_2_47"
        Me.txtMod_2_47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_47.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_47.StyleName = ""
        Me.txtMod_2_47.Value = ""
        '
        'txtMod_2_48
        '
        Me.txtMod_2_48.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_2_48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(39.209999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMod_2_48.Name = "txtMod_2_48"
        Me.txtMod_2_48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_2_48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_2_48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod_2_48.Style.Color = System.Drawing.Color.Green
        Me.txtMod_2_48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_2_48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_2_48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_2_48.StyleName = ""
        Me.txtMod_2_48.Value = ""
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.500100314617157R)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.Visible = False
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Formula.ListaDados"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.910003185272217R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400004863739014R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400004863739014R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400004863739014R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400003671646118R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400003671646118R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400003671646118R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400003671646118R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400003671646118R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7400000691413879R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7399998903274536R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4800001382827759R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.HtmlTextBox1)
        Me.Table4.Body.SetCellContent(0, 45, Me.TextBox146)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox147)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox148)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox149)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox150)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox151)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox152)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox153)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox154)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox155)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox156)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox157)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox158)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox159)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox160)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox161)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox162)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox163)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox164)
        Me.Table4.Body.SetCellContent(0, 19, Me.TextBox165)
        Me.Table4.Body.SetCellContent(0, 20, Me.TextBox166)
        Me.Table4.Body.SetCellContent(0, 21, Me.TextBox167)
        Me.Table4.Body.SetCellContent(0, 22, Me.TextBox168)
        Me.Table4.Body.SetCellContent(0, 23, Me.TextBox169)
        Me.Table4.Body.SetCellContent(0, 24, Me.TextBox170)
        Me.Table4.Body.SetCellContent(0, 25, Me.TextBox171)
        Me.Table4.Body.SetCellContent(0, 26, Me.TextBox172)
        Me.Table4.Body.SetCellContent(0, 27, Me.TextBox173)
        Me.Table4.Body.SetCellContent(0, 28, Me.TextBox174)
        Me.Table4.Body.SetCellContent(0, 29, Me.TextBox175)
        Me.Table4.Body.SetCellContent(0, 30, Me.TextBox176)
        Me.Table4.Body.SetCellContent(0, 31, Me.TextBox177)
        Me.Table4.Body.SetCellContent(0, 32, Me.TextBox178)
        Me.Table4.Body.SetCellContent(0, 33, Me.TextBox179)
        Me.Table4.Body.SetCellContent(0, 34, Me.TextBox180)
        Me.Table4.Body.SetCellContent(0, 35, Me.TextBox181)
        Me.Table4.Body.SetCellContent(0, 36, Me.TextBox182)
        Me.Table4.Body.SetCellContent(0, 37, Me.TextBox183)
        Me.Table4.Body.SetCellContent(0, 38, Me.TextBox184)
        Me.Table4.Body.SetCellContent(0, 39, Me.TextBox185)
        Me.Table4.Body.SetCellContent(0, 40, Me.TextBox186)
        Me.Table4.Body.SetCellContent(0, 41, Me.TextBox187)
        Me.Table4.Body.SetCellContent(0, 42, Me.TextBox229)
        Me.Table4.Body.SetCellContent(0, 43, Me.TextBox243)
        Me.Table4.Body.SetCellContent(0, 44, Me.TextBox245)
        group26.Name = "group26"
        group27.Name = "group27"
        group28.Name = "group28"
        group29.Name = "group29"
        group30.Name = "group30"
        group31.Name = "group31"
        group32.Name = "group32"
        group33.Name = "group33"
        group34.Name = "group34"
        group35.Name = "group35"
        group36.Name = "group36"
        group37.Name = "group37"
        group38.Name = "group38"
        group39.Name = "group39"
        group40.Name = "group40"
        group41.Name = "group41"
        group42.Name = "group42"
        group43.Name = "group43"
        group44.Name = "group44"
        group45.Name = "group45"
        group46.Name = "group46"
        group47.Name = "group47"
        group48.Name = "group48"
        group49.Name = "group49"
        group50.Name = "group50"
        group51.Name = "group51"
        group52.Name = "group52"
        group53.Name = "group53"
        group54.Name = "group54"
        group89.Name = "group89"
        group86.Name = "group86"
        group92.Name = "group92"
        group98.Name = "group98"
        group101.Name = "group101"
        group104.Name = "group104"
        group95.Name = "group95"
        group107.Name = "group107"
        group110.Name = "group110"
        group113.Name = "group113"
        group119.Name = "group119"
        group116.Name = "group116"
        group122.Name = "group122"
        group125.Name = "group125"
        group128.Name = "group128"
        group131.Name = "group131"
        group139.Name = "group139"
        Me.Table4.ColumnGroups.Add(group26)
        Me.Table4.ColumnGroups.Add(group27)
        Me.Table4.ColumnGroups.Add(group28)
        Me.Table4.ColumnGroups.Add(group29)
        Me.Table4.ColumnGroups.Add(group30)
        Me.Table4.ColumnGroups.Add(group31)
        Me.Table4.ColumnGroups.Add(group32)
        Me.Table4.ColumnGroups.Add(group33)
        Me.Table4.ColumnGroups.Add(group34)
        Me.Table4.ColumnGroups.Add(group35)
        Me.Table4.ColumnGroups.Add(group36)
        Me.Table4.ColumnGroups.Add(group37)
        Me.Table4.ColumnGroups.Add(group38)
        Me.Table4.ColumnGroups.Add(group39)
        Me.Table4.ColumnGroups.Add(group40)
        Me.Table4.ColumnGroups.Add(group41)
        Me.Table4.ColumnGroups.Add(group42)
        Me.Table4.ColumnGroups.Add(group43)
        Me.Table4.ColumnGroups.Add(group44)
        Me.Table4.ColumnGroups.Add(group45)
        Me.Table4.ColumnGroups.Add(group46)
        Me.Table4.ColumnGroups.Add(group47)
        Me.Table4.ColumnGroups.Add(group48)
        Me.Table4.ColumnGroups.Add(group49)
        Me.Table4.ColumnGroups.Add(group50)
        Me.Table4.ColumnGroups.Add(group51)
        Me.Table4.ColumnGroups.Add(group52)
        Me.Table4.ColumnGroups.Add(group53)
        Me.Table4.ColumnGroups.Add(group54)
        Me.Table4.ColumnGroups.Add(group89)
        Me.Table4.ColumnGroups.Add(group86)
        Me.Table4.ColumnGroups.Add(group92)
        Me.Table4.ColumnGroups.Add(group98)
        Me.Table4.ColumnGroups.Add(group101)
        Me.Table4.ColumnGroups.Add(group104)
        Me.Table4.ColumnGroups.Add(group95)
        Me.Table4.ColumnGroups.Add(group107)
        Me.Table4.ColumnGroups.Add(group110)
        Me.Table4.ColumnGroups.Add(group113)
        Me.Table4.ColumnGroups.Add(group119)
        Me.Table4.ColumnGroups.Add(group116)
        Me.Table4.ColumnGroups.Add(group122)
        Me.Table4.ColumnGroups.Add(group125)
        Me.Table4.ColumnGroups.Add(group128)
        Me.Table4.ColumnGroups.Add(group131)
        Me.Table4.ColumnGroups.Add(group139)
        Me.Table4.ColumnHeadersPrintOnEveryPage = True
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox229, Me.TextBox243, Me.TextBox245})
        Me.Table4.KeepTogether = False
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table4.Name = "Table4"
        group149.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group149.Name = "DetailGroup"
        Me.Table4.RowGroups.Add(group149)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95000457763672R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.Table4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'HtmlTextBox1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.HtmlTextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.HtmlTextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "{Fields.NumProcesso}&nbsp;&nbsp;&nbsp; {Fields.Nome}"
        '
        'TextBox146
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TextBox146.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4799998998641968R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "=Fields.Campo1"
        '
        'TextBox147
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo3", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule4.Style.Color = System.Drawing.Color.Red
        Me.TextBox147.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "= VerificaValor(Fields.Campo3)"
        '
        'TextBox148
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo4", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule6.Style.Color = System.Drawing.Color.Red
        Me.TextBox148.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver

    End Sub
End Class
