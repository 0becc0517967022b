Partial Public Class P16
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim FormattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox236
        '
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "=Fields.Total_A19"
        '
        'TextBox237
        '
        Me.TextBox237.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox237.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0001206398010254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox237.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.Value = "=Fields.Total_M19"
        '
        'TextBox238
        '
        Me.TextBox238.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox238.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5001201629638672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox238.Style.Color = System.Drawing.Color.Green
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.Value = "=Fields.Total_C20"
        '
        'TextBox239
        '
        Me.TextBox239.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox239.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0001201629638672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999919533729553R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = "=Fields.Total_A20"
        '
        'TextBox240
        '
        Me.TextBox240.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox240.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5001192092895508R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox240.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox240.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "=Fields.Total_M20"
        '
        'TextBox241
        '
        Me.TextBox241.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox241.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0001192092895508R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999755620956421R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox241.Style.Color = System.Drawing.Color.Green
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "=Fields.Total_C21"
        '
        'TextBox242
        '
        Me.TextBox242.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox242.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5001168251037598R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000214576721191R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox242.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox242.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox242.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox242.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox242.Value = "=Fields.Total_A21"
        '
        'TextBox243
        '
        Me.TextBox243.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox243.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0001192092895508R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999892711639404R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox243.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "=Fields.Total_M21"
        '
        'TextBox244
        '
        Me.TextBox244.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox244.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5001177787780762R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox244.Style.Color = System.Drawing.Color.Green
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "=Fields.Total_C22"
        '
        'TextBox245
        '
        Me.TextBox245.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox245.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0001182556152344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox245.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "=Fields.Total_A22"
        '
        'TextBox246
        '
        Me.TextBox246.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox246.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5001182556152344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox246.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox246.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "=Fields.Total_M22"
        '
        'TextBox247
        '
        Me.TextBox247.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox247.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0001182556152344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox247.Style.Color = System.Drawing.Color.Green
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "=Fields.Total_C23"
        '
        'TextBox248
        '
        Me.TextBox248.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox248.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5001182556152344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999785423278809R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox248.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.Value = "=Fields.Total_A23"
        '
        'FormattingRule49
        '
        FormattingRule49.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule49.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox249
        '
        Me.TextBox249.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule49})
        Me.TextBox249.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox249.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.000115394592285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox249.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox249.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = "=Fields.Total_M23"
        '
        'TextBox250
        '
        Me.TextBox250.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox250.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.500115394592285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox250.Style.Color = System.Drawing.Color.Green
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = "=Fields.Total_C24"
        '
        'TextBox251
        '
        Me.TextBox251.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox251.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.000115394592285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox251.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox251.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox251.Value = "=Fields.Total_A24"
        '
        'FormattingRule50
        '
        FormattingRule50.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule50.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox252
        '
        Me.TextBox252.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule50})
        Me.TextBox252.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox252.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.500115394592285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49647632241249084R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox252.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox252.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox252.Value = "=Fields.Total_M24"
        '
        'TextBox253
        '
        Me.TextBox253.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox253.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.99659252166748R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50352150201797485R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox253.Style.Color = System.Drawing.Color.Green
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "=Fields.Total_C25"
        '
        'TextBox254
        '
        Me.TextBox254.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox254.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.500113487243652R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox254.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.Value = "=Fields.Total_A25"
        '
        'FormattingRule51
        '
        FormattingRule51.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule51.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox255
        '
        Me.TextBox255.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule51})
        Me.TextBox255.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox255.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000113487243652R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox255.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox255.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.Value = "=Fields.Total_M25"
        '
        'TextBox256
        '
        Me.TextBox256.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox256.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.500113487243652R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5018388032913208R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox256.Style.Color = System.Drawing.Color.Green
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "=Fields.Total_C26"
        '
        'TextBox257
        '
        Me.TextBox257.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox257.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.001952171325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49464073777198792R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox257.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox257.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "=Fields.Total_A26"
        '
        'FormattingRule52
        '
        FormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule52.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox258
        '
        Me.TextBox258.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule52})
        Me.TextBox258.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox258.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.496593475341797R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5035204291343689R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "=Fields.Total_M26"
        '
        'TextBox259
        '
        Me.TextBox259.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox259.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.000113487243652R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox259.Style.Color = System.Drawing.Color.Green
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "=Fields.Total_C27"
        '
        'TextBox260
        '
        Me.TextBox260.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox260.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.500113487243652R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4981590211391449R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "=Fields.Total_A27"
        '
        'FormattingRule53
        '
        FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule53.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox261
        '
        Me.TextBox261.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53})
        Me.TextBox261.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox261.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.998272895812988R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50184094905853271R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox261.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox261.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "=Fields.Total_M27"
        '
        'TextBox262
        '
        Me.TextBox262.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox262.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.50011444091797R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox262.Style.Color = System.Drawing.Color.Green
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.Value = "=Fields.Total_C28"
        '
        'TextBox263
        '
        Me.TextBox263.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox263.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.00011444091797R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox263.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox263.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.Value = "=Fields.Total_A28"
        '
        'FormattingRule54
        '
        FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule54.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox264
        '
        Me.TextBox264.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule54})
        Me.TextBox264.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox264.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.50011444091797R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50225222110748291R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "=Fields.Total_M28"
        '
        'TextBox265
        '
        Me.TextBox265.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox265.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.002365112304688R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49422943592071533R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox265.Style.Color = System.Drawing.Color.Green
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "=Fields.Total_C29"
        '
        'TextBox266
        '
        Me.TextBox266.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox266.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.49659538269043R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50351613759994507R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox266.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox266.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "=Fields.Total_A29"
        '
        'FormattingRule55
        '
        FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule55.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox267
        '
        Me.TextBox267.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55})
        Me.TextBox267.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox267.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.000110626220703R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox267.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "=Fields.Total_M29"
        '
        'TextBox268
        '
        Me.TextBox268.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox268.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.500110626220703R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999978244304657R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox268.Style.Color = System.Drawing.Color.Green
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "=Fields.Total_C30"
        '
        'TextBox269
        '
        Me.TextBox269.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox269.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.00010871887207R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999785423278809R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox269.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox269.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "=Fields.Total_A30"
        '
        'FormattingRule56
        '
        FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule56.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        '
        'TextBox270
        '
        Me.TextBox270.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56})
        Me.TextBox270.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox270.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.500106811523438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox270.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox270.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "=Fields.Total_M30"
        '
        'TextBox271
        '
        Me.TextBox271.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox271.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.000106811523438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox271.Style.Color = System.Drawing.Color.Green
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "=Fields.Total_C31"
    End Sub
End Class
