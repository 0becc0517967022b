Partial Class P52
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.txtNotas25.Name = "txtNotas25"
        Me.txtNotas25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas25.Style.Color = System.Drawing.Color.Black
        Me.txtNotas25.Style.Font.Bold = True
        Me.txtNotas25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas25.Name = "txtFaltas25"
        Me.txtFaltas25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas25.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas25.Style.Font.Bold = True
        Me.txtFaltas25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas26.Name = "txtNotas26"
        Me.txtNotas26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas26.Style.Color = System.Drawing.Color.Black
        Me.txtNotas26.Style.Font.Bold = True
        Me.txtNotas26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas26.Name = "txtFaltas26"
        Me.txtFaltas26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas26.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas26.Style.Font.Bold = True
        Me.txtFaltas26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas27.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas27.Name = "txtNotas27"
        Me.txtNotas27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas27.Style.Color = System.Drawing.Color.Black
        Me.txtNotas27.Style.Font.Bold = True
        Me.txtNotas27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas27.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas27.Name = "txtFaltas27"
        Me.txtFaltas27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas27.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas27.Style.Font.Bold = True
        Me.txtFaltas27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas28.Name = "txtNotas28"
        Me.txtNotas28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas28.Style.Color = System.Drawing.Color.Black
        Me.txtNotas28.Style.Font.Bold = True
        Me.txtNotas28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas28.Name = "txtFaltas28"
        Me.txtFaltas28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas28.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas28.Style.Font.Bold = True
        Me.txtFaltas28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas29.Name = "txtNotas29"
        Me.txtNotas29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas29.Style.Color = System.Drawing.Color.Black
        Me.txtNotas29.Style.Font.Bold = True
        Me.txtNotas29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas29.Name = "txtFaltas29"
        Me.txtFaltas29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas29.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas29.Style.Font.Bold = True
        Me.txtFaltas29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas30.Name = "txtNotas30"
        Me.txtNotas30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas30.Style.Color = System.Drawing.Color.Black
        Me.txtNotas30.Style.Font.Bold = True
        Me.txtNotas30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas30.Name = "txtFaltas30"
        Me.txtFaltas30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas30.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas30.Style.Font.Bold = True
        Me.txtFaltas30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas31.Name = "txtNotas31"
        Me.txtNotas31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas31.Style.Color = System.Drawing.Color.Black
        Me.txtNotas31.Style.Font.Bold = True
        Me.txtNotas31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas31.Name = "txtFaltas31"
        Me.txtFaltas31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas31.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas31.Style.Font.Bold = True
        Me.txtFaltas31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas32.Name = "txtNotas32"
        Me.txtNotas32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas32.Style.Color = System.Drawing.Color.Black
        Me.txtNotas32.Style.Font.Bold = True
        Me.txtNotas32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas32.Name = "txtFaltas32"
        Me.txtFaltas32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas32.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas32.Style.Font.Bold = True
        Me.txtFaltas32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas33.Name = "txtNotas33"
        Me.txtNotas33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas33.Style.Color = System.Drawing.Color.Black
        Me.txtNotas33.Style.Font.Bold = True
        Me.txtNotas33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas33.Name = "txtFaltas33"
        Me.txtFaltas33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas33.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas33.Style.Font.Bold = True
        Me.txtFaltas33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotas34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas34.Name = "txtNotas34"
        Me.txtNotas34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001!))
        Me.txtNotas34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas34.Style.Color = System.Drawing.Color.Black
        Me.txtNotas34.Style.Font.Bold = True
        Me.txtNotas34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaltas34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas34.Name = "txtFaltas34"
        Me.txtFaltas34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000006!))
        Me.txtFaltas34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas34.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas34.Style.Font.Bold = True
        Me.txtFaltas34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table16})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.50080144405365R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.999897003173828R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.9999990463256836R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.50000035762786865R)))
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox3)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox5)
        Me.Table2.Body.SetCellContent(0, 0, Me.HtmlTextBox2)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox39)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox75)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox76)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox77)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox78)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox79)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox80)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox81)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox82)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox83)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox84)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox85)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox86)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox87)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox88)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox89)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox91)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox92)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox93)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox94)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox95)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox96)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox97)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox98)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox99)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox100)
        group2.Name = "group"
        group3.Name = "group1"
        group4.Name = "group2"
        group5.Name = "group7"
        group6.Name = "group10"
        group7.Name = "group11"
        group8.Name = "group14"
        group9.Name = "group15"
        group10.Name = "group18"
        group11.Name = "group19"
        group12.Name = "group22"
        group13.Name = "group23"
        group14.Name = "group26"
        group15.Name = "group27"
        group16.Name = "group30"
        group17.Name = "group31"
        group18.Name = "group34"
        group19.Name = "group35"
        group20.Name = "group38"
        group21.Name = "group39"
        group22.Name = "group42"
        group23.Name = "group43"
        group24.Name = "group46"
        group25.Name = "group47"
        group26.Name = "group50"
        group27.Name = "group51"
        group28.Name = "group54"
        tableGroup7.Name = "group55"
        group1.Name = "group58"
        Me.Table2.ColumnGroups.Add(group2)
        Me.Table2.ColumnGroups.Add(group3)
        Me.Table2.ColumnGroups.Add(group4)
        Me.Table2.ColumnGroups.Add(group5)
        Me.Table2.ColumnGroups.Add(group6)
        Me.Table2.ColumnGroups.Add(group7)
        Me.Table2.ColumnGroups.Add(group8)
        Me.Table2.ColumnGroups.Add(group9)
        Me.Table2.ColumnGroups.Add(group10)
        Me.Table2.ColumnGroups.Add(group11)
        Me.Table2.ColumnGroups.Add(group12)
        Me.Table2.ColumnGroups.Add(group13)
        Me.Table2.ColumnGroups.Add(group14)
        Me.Table2.ColumnGroups.Add(group15)
        Me.Table2.ColumnGroups.Add(group16)
        Me.Table2.ColumnGroups.Add(group17)
        Me.Table2.ColumnGroups.Add(group18)
        Me.Table2.ColumnGroups.Add(group19)
        Me.Table2.ColumnGroups.Add(group20)
        Me.Table2.ColumnGroups.Add(group21)
        Me.Table2.ColumnGroups.Add(group22)
        Me.Table2.ColumnGroups.Add(group23)
        Me.Table2.ColumnGroups.Add(group24)
        Me.Table2.ColumnGroups.Add(group25)
        Me.Table2.ColumnGroups.Add(group26)
        Me.Table2.ColumnGroups.Add(group27)
        Me.Table2.ColumnGroups.Add(group28)
        Me.Table2.ColumnGroups.Add(tableGroup7)
        Me.Table2.ColumnGroups.Add(group1)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox5, Me.HtmlTextBox2, Me.TextBox39, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox84, _
                    Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        tableGroup8.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup8.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(tableGroup8)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.50000035762786865R))
        Me.Table2.Style.Visible = True
    End Sub

End Class
