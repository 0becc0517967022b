Partial Class P52
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'txtFaltas7
        '
        Me.txtFaltas7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas8
        '
        Me.txtNotas8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas8.Name = "txtNotas8"
        Me.txtNotas8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas8.Style.Color = System.Drawing.Color.Black
        Me.txtNotas8.Style.Font.Bold = True
        Me.txtNotas8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas8
        '
        Me.txtFaltas8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas8.Name = "txtFaltas8"
        Me.txtFaltas8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas8.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas8.Style.Font.Bold = True
        Me.txtFaltas8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas9
        '
        Me.txtNotas9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas9.Name = "txtNotas9"
        Me.txtNotas9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas9.Style.Color = System.Drawing.Color.Black
        Me.txtNotas9.Style.Font.Bold = True
        Me.txtNotas9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas9
        '
        Me.txtFaltas9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas9.Name = "txtFaltas9"
        Me.txtFaltas9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas9.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas9.Style.Font.Bold = True
        Me.txtFaltas9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas10
        '
        Me.txtNotas10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas10.Name = "txtNotas10"
        Me.txtNotas10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas10.Style.Color = System.Drawing.Color.Black
        Me.txtNotas10.Style.Font.Bold = True
        Me.txtNotas10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas10
        '
        Me.txtFaltas10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas10.Name = "txtFaltas10"
        Me.txtFaltas10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas10.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas10.Style.Font.Bold = True
        Me.txtFaltas10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas11
        '
        Me.txtNotas11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas11.Name = "txtNotas11"
        Me.txtNotas11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas11.Style.Color = System.Drawing.Color.Black
        Me.txtNotas11.Style.Font.Bold = True
        Me.txtNotas11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas11
        '
        Me.txtFaltas11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas11.Name = "txtFaltas11"
        Me.txtFaltas11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas11.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas11.Style.Font.Bold = True
        Me.txtFaltas11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas12
        '
        Me.txtNotas12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas12.Name = "txtNotas12"
        Me.txtNotas12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas12.Style.Color = System.Drawing.Color.Black
        Me.txtNotas12.Style.Font.Bold = True
        Me.txtNotas12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas12
        '
        Me.txtFaltas12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas12.Name = "txtFaltas12"
        Me.txtFaltas12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas12.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas12.Style.Font.Bold = True
        Me.txtFaltas12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas13
        '
        Me.txtNotas13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas13.Name = "txtNotas13"
        Me.txtNotas13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas13.Style.Color = System.Drawing.Color.Black
        Me.txtNotas13.Style.Font.Bold = True
        Me.txtNotas13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas13
        '
        Me.txtFaltas13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas13.Name = "txtFaltas13"
        Me.txtFaltas13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas13.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas13.Style.Font.Bold = True
        Me.txtFaltas13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas14
        '
        Me.txtNotas14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas14.Name = "txtNotas14"
        Me.txtNotas14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas14.Style.Color = System.Drawing.Color.Black
        Me.txtNotas14.Style.Font.Bold = True
        Me.txtNotas14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas14
        '
        Me.txtFaltas14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas14.Name = "txtFaltas14"
        Me.txtFaltas14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas14.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas14.Style.Font.Bold = True
        Me.txtFaltas14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas15
        '
        Me.txtNotas15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas15.Name = "txtNotas15"
        Me.txtNotas15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas15.Style.Color = System.Drawing.Color.Black
        Me.txtNotas15.Style.Font.Bold = True
        Me.txtNotas15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas15
        '
        Me.txtFaltas15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas15.Name = "txtFaltas15"
        Me.txtFaltas15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas15.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas15.Style.Font.Bold = True
        Me.txtFaltas15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas16
        '
        Me.txtNotas16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas16.Name = "txtNotas16"
        Me.txtNotas16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas16.Style.Color = System.Drawing.Color.Black
        Me.txtNotas16.Style.Font.Bold = True
        Me.txtNotas16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas16
        '
        Me.txtFaltas16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas16.Name = "txtFaltas16"
        Me.txtFaltas16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas16.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas16.Style.Font.Bold = True
        Me.txtFaltas16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Table15
        '
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(18.000001907348633R)))
        Me.Table15.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table15.Body.SetCellContent(0, 0, Me.Panel4)
        tableGroup2.Name = "tableGroup"
        Me.Table15.ColumnGroups.Add(tableGroup2)
        Me.Table15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
        Me.Table15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.999897003173828R), Telerik.Reporting.Drawing.Unit.Cm(1.0007011890411377R))
        Me.Table15.Name = "Table15"
        detailTableGroup9.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup9.Name = "detailTableGroup1"
        Me.Table15.RowGroups.Add(detailTableGroup9)
        Me.Table15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNotas17, Me.txtFaltas17, Me.txtNotas18, Me.txtFaltas18, Me.txtNotas19, Me.txtFaltas19, Me.txtNotas20, Me.txtFaltas20, Me.txtNotas21, Me.txtFaltas21, Me.txtNotas22, Me.txtFaltas22, Me.txtNotas23, Me.txtFaltas23, Me.txtNotas24, Me.txtFaltas24, Me.txtNotas25, Me.txtFaltas25, Me.txtNotas26, Me.txtFaltas26, Me.txtNotas27, Me.txtFaltas27, Me.txtNotas28, Me.txtFaltas28, Me.txtNotas29, Me.txtFaltas29, Me.txtNotas30, Me.txtFaltas30, Me.txtNotas31, Me.txtFaltas31, Me.txtNotas32, Me.txtFaltas32, Me.txtNotas33, Me.txtFaltas33, Me.txtNotas34, Me.txtFaltas34})
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Panel4.Style.Visible = True
        '
        'txtNotas17
        '
        Me.txtNotas17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas17.Name = "txtNotas17"
        Me.txtNotas17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas17.Style.Color = System.Drawing.Color.Black
        Me.txtNotas17.Style.Font.Bold = True
        Me.txtNotas17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas17
        '
        Me.txtFaltas17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas17.Name = "txtFaltas17"
        Me.txtFaltas17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas17.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas17.Style.Font.Bold = True
        Me.txtFaltas17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas18
        '
        Me.txtNotas18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas18.Name = "txtNotas18"
        Me.txtNotas18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas18.Style.Color = System.Drawing.Color.Black
        Me.txtNotas18.Style.Font.Bold = True
        Me.txtNotas18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas18
        '
        Me.txtFaltas18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas18.Name = "txtFaltas18"
        Me.txtFaltas18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas18.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas18.Style.Font.Bold = True
        Me.txtFaltas18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas19
        '
        Me.txtNotas19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas19.Name = "txtNotas19"
        Me.txtNotas19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas19.Style.Color = System.Drawing.Color.Black
        Me.txtNotas19.Style.Font.Bold = True
        Me.txtNotas19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas19
        '
        Me.txtFaltas19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas19.Name = "txtFaltas19"
        Me.txtFaltas19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas19.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas19.Style.Font.Bold = True
        Me.txtFaltas19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas20
        '
        Me.txtNotas20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas20.Name = "txtNotas20"
        Me.txtNotas20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas20.Style.Color = System.Drawing.Color.Black
        Me.txtNotas20.Style.Font.Bold = True
        Me.txtNotas20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas20
        '
        Me.txtFaltas20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas20.Name = "txtFaltas20"
        Me.txtFaltas20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas20.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas20.Style.Font.Bold = True
        Me.txtFaltas20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas21
        '
        Me.txtNotas21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas21.Name = "txtNotas21"
        Me.txtNotas21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas21.Style.Color = System.Drawing.Color.Black
        Me.txtNotas21.Style.Font.Bold = True
        Me.txtNotas21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas21
        '
        Me.txtFaltas21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas21.Name = "txtFaltas21"
        Me.txtFaltas21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas21.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas21.Style.Font.Bold = True
        Me.txtFaltas21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas22
        '
        Me.txtNotas22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas22.Name = "txtNotas22"
        Me.txtNotas22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas22.Style.Color = System.Drawing.Color.Black
        Me.txtNotas22.Style.Font.Bold = True
        Me.txtNotas22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas22
        '
        Me.txtFaltas22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas22.Name = "txtFaltas22"
        Me.txtFaltas22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas22.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas22.Style.Font.Bold = True
        Me.txtFaltas22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas23
        '
        Me.txtNotas23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas23.Name = "txtNotas23"
        Me.txtNotas23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas23.Style.Color = System.Drawing.Color.Black
        Me.txtNotas23.Style.Font.Bold = True
        Me.txtNotas23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas23
        '
        Me.txtFaltas23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas23.Name = "txtFaltas23"
        Me.txtFaltas23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas23.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas23.Style.Font.Bold = True
        Me.txtFaltas23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas24
        '
        Me.txtNotas24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas24.Name = "txtNotas24"
        Me.txtNotas24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas24.Style.Color = System.Drawing.Color.Black
        Me.txtNotas24.Style.Font.Bold = True
        Me.txtNotas24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas24
        '
        Me.txtFaltas24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas24.Name = "txtFaltas24"
        Me.txtFaltas24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFaltas24.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas24.Style.Font.Bold = True
        Me.txtFaltas24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas25
        '
        Me.txtNotas25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas25.Name = "txtNotas25"
        Me.txtNotas25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotas25.Style.Color = System.Drawing.Color.Black
        Me.txtNotas25.Style.Font.Bold = True
        Me.txtNotas25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    End Sub

End Class
