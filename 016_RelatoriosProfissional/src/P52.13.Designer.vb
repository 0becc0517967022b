Partial Class P52
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart13()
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
        Dim detailGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.txtFalta8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota9.Name = "txtNota9"
        Me.txtNota9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota9.Style.Color = System.Drawing.Color.Black
        Me.txtNota9.Style.Font.Bold = True
        Me.txtNota9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta9.Name = "txtFalta9"
        Me.txtFalta9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta9.Style.Color = System.Drawing.Color.Red
        Me.txtFalta9.Style.Font.Bold = True
        Me.txtFalta9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota10.Name = "txtNota10"
        Me.txtNota10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota10.Style.Color = System.Drawing.Color.Black
        Me.txtNota10.Style.Font.Bold = True
        Me.txtNota10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta10.Name = "txtFalta10"
        Me.txtFalta10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta10.Style.Color = System.Drawing.Color.Red
        Me.txtFalta10.Style.Font.Bold = True
        Me.txtFalta10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota11.Name = "txtNota11"
        Me.txtNota11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota11.Style.Color = System.Drawing.Color.Black
        Me.txtNota11.Style.Font.Bold = True
        Me.txtNota11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta11.Name = "txtFalta11"
        Me.txtFalta11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta11.Style.Color = System.Drawing.Color.Red
        Me.txtFalta11.Style.Font.Bold = True
        Me.txtFalta11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota12.Name = "txtNota12"
        Me.txtNota12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota12.Style.Color = System.Drawing.Color.Black
        Me.txtNota12.Style.Font.Bold = True
        Me.txtNota12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta12.Name = "txtFalta12"
        Me.txtFalta12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta12.Style.Color = System.Drawing.Color.Red
        Me.txtFalta12.Style.Font.Bold = True
        Me.txtFalta12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota13.Name = "txtNota13"
        Me.txtNota13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota13.Style.Color = System.Drawing.Color.Black
        Me.txtNota13.Style.Font.Bold = True
        Me.txtNota13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta13.Name = "txtFalta13"
        Me.txtFalta13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta13.Style.Color = System.Drawing.Color.Red
        Me.txtFalta13.Style.Font.Bold = True
        Me.txtFalta13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota14.Name = "txtNota14"
        Me.txtNota14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota14.Style.Color = System.Drawing.Color.Black
        Me.txtNota14.Style.Font.Bold = True
        Me.txtNota14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta14.Name = "txtFalta14"
        Me.txtFalta14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta14.Style.Color = System.Drawing.Color.Red
        Me.txtFalta14.Style.Font.Bold = True
        Me.txtFalta14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota15.Name = "txtNota15"
        Me.txtNota15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota15.Style.Color = System.Drawing.Color.Black
        Me.txtNota15.Style.Font.Bold = True
        Me.txtNota15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta15.Name = "txtFalta15"
        Me.txtFalta15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta15.Style.Color = System.Drawing.Color.Red
        Me.txtFalta15.Style.Font.Bold = True
        Me.txtFalta15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtNota16.Name = "txtNota16"
        Me.txtNota16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001192092896R, Decimal)))
        Me.txtNota16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota16.Style.Color = System.Drawing.Color.Black
        Me.txtNota16.Style.Font.Bold = True
        Me.txtNota16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtNota16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFalta16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.txtFalta16.Name = "txtFalta16"
        Me.txtFalta16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Decimal)))
        Me.txtFalta16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFalta16.Style.Color = System.Drawing.Color.Red
        Me.txtFalta16.Style.Font.Bold = True
        Me.txtFalta16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(6.0R, Decimal))
        Me.txtFalta16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table9})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0001000221527647227R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.5006011724472046R, Decimal)))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(39.99979782104492R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001788139343R, Decimal)))
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(6.000000476837158R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000007152557373R, Decimal))))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000002384185791R, Decimal))))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 0, Me.HtmlTextBox3)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox29)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox34)
        tableGroup1.Name = "group"
        tableGroup2.Name = "group1"
        tableGroup3.Name = "group2"
        tableGroup4.Name = "group7"
        tableGroup5.Name = "group10"
        tableGroup6.Name = "group11"
        tableGroup7.Name = "group14"
        tableGroup8.Name = "group15"
        tableGroup9.Name = "group18"
        tableGroup10.Name = "group19"
        tableGroup11.Name = "group22"
        tableGroup12.Name = "group23"
        tableGroup13.Name = "group26"
        tableGroup14.Name = "group27"
        tableGroup15.Name = "group30"
        tableGroup16.Name = "group31"
        tableGroup17.Name = "group34"
        tableGroup18.Name = "group35"
        tableGroup19.Name = "group38"
        tableGroup20.Name = "group39"
        tableGroup21.Name = "group42"
        tableGroup22.Name = "group43"
        tableGroup23.Name = "group46"
        tableGroup24.Name = "group47"
        tableGroup25.Name = "group50"
        tableGroup26.Name = "group51"
        tableGroup27.Name = "group54"
        tableGroup28.Name = "group55"
        tableGroup29.Name = "group58"
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(tableGroup4)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(tableGroup6)
        Me.Table1.ColumnGroups.Add(tableGroup7)
        Me.Table1.ColumnGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup9)
        Me.Table1.ColumnGroups.Add(tableGroup10)
        Me.Table1.ColumnGroups.Add(tableGroup11)
        Me.Table1.ColumnGroups.Add(tableGroup12)
        Me.Table1.ColumnGroups.Add(tableGroup13)
        Me.Table1.ColumnGroups.Add(tableGroup14)
        Me.Table1.ColumnGroups.Add(tableGroup15)
        Me.Table1.ColumnGroups.Add(tableGroup16)
        Me.Table1.ColumnGroups.Add(tableGroup17)
        Me.Table1.ColumnGroups.Add(tableGroup18)
        Me.Table1.ColumnGroups.Add(tableGroup19)
        Me.Table1.ColumnGroups.Add(tableGroup20)
        Me.Table1.ColumnGroups.Add(tableGroup21)
        Me.Table1.ColumnGroups.Add(tableGroup22)
        Me.Table1.ColumnGroups.Add(tableGroup23)
        Me.Table1.ColumnGroups.Add(tableGroup24)
        Me.Table1.ColumnGroups.Add(tableGroup25)
        Me.Table1.ColumnGroups.Add(tableGroup26)
        Me.Table1.ColumnGroups.Add(tableGroup27)
        Me.Table1.ColumnGroups.Add(tableGroup28)
        Me.Table1.ColumnGroups.Add(tableGroup29)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox90, Me.HtmlTextBox3, Me.TextBox8, Me.TextBox6, Me.TextBox9, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Decimal)))
        Me.Table1.Name = "Table1"
        detailGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(20.00002098083496R, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000002384185791R, Decimal)))
        Me.Table1.Style.Visible = True
    End Sub

End Class
