Partial Class P52
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'txtModulo28
        '
        Me.txtModulo28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo28.Style.Color = System.Drawing.Color.Green
        Me.txtModulo28.Style.Font.Bold = True
        Me.txtModulo28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo29
        '
        Me.txtModulo29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo29.Name = "txtModulo29"
        Me.txtModulo29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo29.Style.Color = System.Drawing.Color.Green
        Me.txtModulo29.Style.Font.Bold = True
        Me.txtModulo29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo30
        '
        Me.txtModulo30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo30.Name = "txtModulo30"
        Me.txtModulo30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo30.Style.Color = System.Drawing.Color.Green
        Me.txtModulo30.Style.Font.Bold = True
        Me.txtModulo30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo31
        '
        Me.txtModulo31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo31.Name = "txtModulo31"
        Me.txtModulo31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo31.Style.Color = System.Drawing.Color.Green
        Me.txtModulo31.Style.Font.Bold = True
        Me.txtModulo31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo32
        '
        Me.txtModulo32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo32.Name = "txtModulo32"
        Me.txtModulo32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtModulo32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo32.Style.Color = System.Drawing.Color.Green
        Me.txtModulo32.Style.Font.Bold = True
        Me.txtModulo32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo33
        '
        Me.txtModulo33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo33.Name = "txtModulo33"
        Me.txtModulo33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtModulo33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo33.Style.Color = System.Drawing.Color.Green
        Me.txtModulo33.Style.Font.Bold = True
        Me.txtModulo33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo34
        '
        Me.txtModulo34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo34.Name = "txtModulo34"
        Me.txtModulo34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo34.Style.Color = System.Drawing.Color.Green
        Me.txtModulo34.Style.Font.Bold = True
        Me.txtModulo34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Table12
        '
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R)))
        Me.Table12.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table12.Body.SetCellContent(0, 0, Me.Panel13)
        tableGroup1.Name = "tableGroup"
        Me.Table12.ColumnGroups.Add(tableGroup1)
        Me.Table12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel13})
        Me.Table12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5005007386207581R))
        Me.Table12.Name = "Table12"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table12.RowGroups.Add(detailTableGroup1)
        Me.Table12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'Panel13
        '
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox212, Me.txtModulo3, Me.txtModulo4, Me.txtModulo5, Me.txtModulo6, Me.txtModulo7, Me.txtModulo8, Me.txtModulo9, Me.txtModulo10, Me.txtModulo11, Me.txtModulo12, Me.txtModulo13, Me.txtModulo14, Me.txtModulo15, Me.txtModulo16})
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox212
        '
        Me.TextBox212.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox212.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox212.Style.Color = System.Drawing.Color.Green
        Me.TextBox212.Style.Font.Bold = True
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "Módulo n.º"
        '
        'txtModulo3
        '
        Me.txtModulo3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo3.Name = "txtModulo3"
        Me.txtModulo3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtModulo3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo3.Style.Color = System.Drawing.Color.Green
        Me.txtModulo3.Style.Font.Bold = True
        Me.txtModulo3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo4
        '
        Me.txtModulo4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo4.Name = "txtModulo4"
        Me.txtModulo4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo4.Style.Color = System.Drawing.Color.Green
        Me.txtModulo4.Style.Font.Bold = True
        Me.txtModulo4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo5
        '
        Me.txtModulo5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo5.Name = "txtModulo5"
        Me.txtModulo5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo5.Style.Color = System.Drawing.Color.Green
        Me.txtModulo5.Style.Font.Bold = True
        Me.txtModulo5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo6
        '
        Me.txtModulo6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo6.Name = "txtModulo6"
        Me.txtModulo6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo6.Style.Color = System.Drawing.Color.Green
        Me.txtModulo6.Style.Font.Bold = True
        Me.txtModulo6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo7
        '
        Me.txtModulo7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo7.Name = "txtModulo7"
        Me.txtModulo7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtModulo7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo7.Style.Color = System.Drawing.Color.Green
        Me.txtModulo7.Style.Font.Bold = True
        Me.txtModulo7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo8
        '
        Me.txtModulo8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo8.Name = "txtModulo8"
        Me.txtModulo8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtModulo8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo8.Style.Color = System.Drawing.Color.Green
        Me.txtModulo8.Style.Font.Bold = True
        Me.txtModulo8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo9
        '
        Me.txtModulo9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo9.Name = "txtModulo9"
        Me.txtModulo9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo9.Style.Color = System.Drawing.Color.Green
        Me.txtModulo9.Style.Font.Bold = True
        Me.txtModulo9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo10
        '
        Me.txtModulo10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo10.Name = "txtModulo10"
        Me.txtModulo10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo10.Style.Color = System.Drawing.Color.Green
        Me.txtModulo10.Style.Font.Bold = True
        Me.txtModulo10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo11
        '
        Me.txtModulo11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo11.Name = "txtModulo11"
        Me.txtModulo11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo11.Style.Color = System.Drawing.Color.Green
        Me.txtModulo11.Style.Font.Bold = True
        Me.txtModulo11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo12
        '
        Me.txtModulo12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo12.Name = "txtModulo12"
        Me.txtModulo12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtModulo12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo12.Style.Color = System.Drawing.Color.Green
        Me.txtModulo12.Style.Font.Bold = True
        Me.txtModulo12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo13
        '
        Me.txtModulo13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo13.Name = "txtModulo13"
        Me.txtModulo13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtModulo13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo13.Style.Color = System.Drawing.Color.Green
        Me.txtModulo13.Style.Font.Bold = True
        Me.txtModulo13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo14
        '
        Me.txtModulo14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo14.Name = "txtModulo14"
        Me.txtModulo14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo14.Style.Color = System.Drawing.Color.Green
        Me.txtModulo14.Style.Font.Bold = True
        Me.txtModulo14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo15
        '
        Me.txtModulo15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo15.Name = "txtModulo15"
        Me.txtModulo15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo15.Style.Color = System.Drawing.Color.Green
        Me.txtModulo15.Style.Font.Bold = True
        Me.txtModulo15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtModulo16
        '
        Me.txtModulo16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtModulo16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtModulo16.Name = "txtModulo16"
        Me.txtModulo16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtModulo16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModulo16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtModulo16.Style.Color = System.Drawing.Color.Green
        Me.txtModulo16.Style.Font.Bold = True
        Me.txtModulo16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModulo16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtModulo16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Table14
        '
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R)))
        Me.Table14.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table14.Body.SetCellContent(0, 0, Me.Panel14)
        tableGroup2.Name = "tableGroup"
        Me.Table14.ColumnGroups.Add(tableGroup2)
        Me.Table14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel14})
        Me.Table14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0008013248443604R))
        Me.Table14.Name = "Table14"
        detailTableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup3.Name = "detailTableGroup1"
        Me.Table14.RowGroups.Add(detailTableGroup3)
        Me.Table14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'Panel14
        '
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1, Me.txtNotas3, Me.txtFaltas3, Me.txtNotas4, Me.txtFaltas4, Me.txtNotas5, Me.txtFaltas5, Me.txtNotas6, Me.txtFaltas6, Me.txtNotas7, Me.txtFaltas7, Me.txtNotas8, Me.txtFaltas8, Me.txtNotas9, Me.txtFaltas9, Me.txtNotas10, Me.txtFaltas10, Me.txtNotas11, Me.txtFaltas11, Me.txtNotas12, Me.txtFaltas12, Me.txtNotas13, Me.txtFaltas13, Me.txtNotas14, Me.txtFaltas14, Me.txtNotas15, Me.txtFaltas15, Me.txtNotas16, Me.txtFaltas16})
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Docking = Telerik.Reporting.DockingStyle.Left
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.HtmlTextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.Font.Bold = True
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "Nota (N) |<span style=""color: #ff0000""> Faltas (F)</span>"
        '
        'txtNotas3
        '
        Me.txtNotas3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas3.Name = "txtNotas3"
        Me.txtNotas3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtNotas3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas3.Style.Font.Bold = True
        Me.txtNotas3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas3
        '
        Me.txtFaltas3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas3.Name = "txtFaltas3"
        Me.txtFaltas3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtFaltas3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas3.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas3.Style.Font.Bold = True
        Me.txtFaltas3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas4
        '
        Me.txtNotas4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas4.Name = "txtNotas4"
        Me.txtNotas4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas4.Style.Color = System.Drawing.Color.Black
        Me.txtNotas4.Style.Font.Bold = True
        Me.txtNotas4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas4
        '
        Me.txtFaltas4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas4.Name = "txtFaltas4"
        Me.txtFaltas4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas4.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas4.Style.Font.Bold = True
        Me.txtFaltas4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas5
        '
        Me.txtNotas5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas5.Name = "txtNotas5"
        Me.txtNotas5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas5.Style.Color = System.Drawing.Color.Black
        Me.txtNotas5.Style.Font.Bold = True
        Me.txtNotas5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas5
        '
        Me.txtFaltas5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas5.Name = "txtFaltas5"
        Me.txtFaltas5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas5.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas5.Style.Font.Bold = True
        Me.txtFaltas5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas6
        '
        Me.txtNotas6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas6.Name = "txtNotas6"
        Me.txtNotas6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas6.Style.Color = System.Drawing.Color.Black
        Me.txtNotas6.Style.Font.Bold = True
        Me.txtNotas6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas6
        '
        Me.txtFaltas6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas6.Name = "txtFaltas6"
        Me.txtFaltas6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas6.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas6.Style.Font.Bold = True
        Me.txtFaltas6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFaltas6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNotas7
        '
        Me.txtNotas7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNotas7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNotas7.Name = "txtNotas7"
        Me.txtNotas7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNotas7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotas7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNotas7.Style.Color = System.Drawing.Color.Black
        Me.txtNotas7.Style.Font.Bold = True
        Me.txtNotas7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNotas7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotas7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaltas7
        '
        Me.txtFaltas7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFaltas7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaltas7.Name = "txtFaltas7"
        Me.txtFaltas7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.txtFaltas7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFaltas7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFaltas7.Style.Color = System.Drawing.Color.Red
        Me.txtFaltas7.Style.Font.Bold = True
        Me.txtFaltas7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaltas7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    End Sub

End Class
