Partial Class P52
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponentPart11()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'txtMod20
        '
        Me.txtMod20.Style.Color = System.Drawing.Color.Green
        Me.txtMod20.Style.Font.Bold = True
        Me.txtMod20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod21
        '
        Me.txtMod21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod21.Name = "txtMod21"
        Me.txtMod21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod21.Style.Color = System.Drawing.Color.Green
        Me.txtMod21.Style.Font.Bold = True
        Me.txtMod21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod22
        '
        Me.txtMod22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod22.Name = "txtMod22"
        Me.txtMod22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtMod22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod22.Style.Color = System.Drawing.Color.Green
        Me.txtMod22.Style.Font.Bold = True
        Me.txtMod22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod23
        '
        Me.txtMod23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod23.Name = "txtMod23"
        Me.txtMod23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtMod23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod23.Style.Color = System.Drawing.Color.Green
        Me.txtMod23.Style.Font.Bold = True
        Me.txtMod23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod24
        '
        Me.txtMod24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod24.Name = "txtMod24"
        Me.txtMod24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod24.Style.Color = System.Drawing.Color.Green
        Me.txtMod24.Style.Font.Bold = True
        Me.txtMod24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod25
        '
        Me.txtMod25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod25.Name = "txtMod25"
        Me.txtMod25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod25.Style.Color = System.Drawing.Color.Green
        Me.txtMod25.Style.Font.Bold = True
        Me.txtMod25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod26
        '
        Me.txtMod26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod26.Name = "txtMod26"
        Me.txtMod26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod26.Style.Color = System.Drawing.Color.Green
        Me.txtMod26.Style.Font.Bold = True
        Me.txtMod26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod27
        '
        Me.txtMod27.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod27.Name = "txtMod27"
        Me.txtMod27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtMod27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod27.Style.Color = System.Drawing.Color.Green
        Me.txtMod27.Style.Font.Bold = True
        Me.txtMod27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod28
        '
        Me.txtMod28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod28.Name = "txtMod28"
        Me.txtMod28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtMod28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod28.Style.Color = System.Drawing.Color.Green
        Me.txtMod28.Style.Font.Bold = True
        Me.txtMod28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod29
        '
        Me.txtMod29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod29.Name = "txtMod29"
        Me.txtMod29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod29.Style.Color = System.Drawing.Color.Green
        Me.txtMod29.Style.Font.Bold = True
        Me.txtMod29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod30
        '
        Me.txtMod30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod30.Name = "txtMod30"
        Me.txtMod30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod30.Style.Color = System.Drawing.Color.Green
        Me.txtMod30.Style.Font.Bold = True
        Me.txtMod30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod31
        '
        Me.txtMod31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod31.Name = "txtMod31"
        Me.txtMod31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod31.Style.Color = System.Drawing.Color.Green
        Me.txtMod31.Style.Font.Bold = True
        Me.txtMod31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod32
        '
        Me.txtMod32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod32.Name = "txtMod32"
        Me.txtMod32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtMod32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod32.Style.Color = System.Drawing.Color.Green
        Me.txtMod32.Style.Font.Bold = True
        Me.txtMod32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod33
        '
        Me.txtMod33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod33.Name = "txtMod33"
        Me.txtMod33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtMod33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod33.Style.Color = System.Drawing.Color.Green
        Me.txtMod33.Style.Font.Bold = True
        Me.txtMod33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod34
        '
        Me.txtMod34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod34.Name = "txtMod34"
        Me.txtMod34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod34.Style.Color = System.Drawing.Color.Green
        Me.txtMod34.Style.Font.Bold = True
        Me.txtMod34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod35
        '
        Me.txtMod35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod35.Name = "txtMod35"
        Me.txtMod35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod35.Style.Color = System.Drawing.Color.Green
        Me.txtMod35.Style.Font.Bold = True
        Me.txtMod35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMod36
        '
        Me.txtMod36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod36.Name = "txtMod36"
        Me.txtMod36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtMod36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod36.Style.Color = System.Drawing.Color.Green
        Me.txtMod36.Style.Font.Bold = True
        Me.txtMod36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtMod36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Table8
        '
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R)))
        Me.Table8.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table8.Body.SetCellContent(0, 0, Me.Panel3)
        tableGroup3.Name = "tableGroup"
        Me.Table8.ColumnGroups.Add(tableGroup3)
        Me.Table8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3})
        Me.Table8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.99966049194336R), Telerik.Reporting.Drawing.Unit.Cm(1.0007011890411377R))
        Me.Table8.Name = "Table8"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table8.RowGroups.Add(detailTableGroup1)
        Me.Table8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0001163482666R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNota17, Me.txtFalta17, Me.txtNota18, Me.txtFalta18, Me.txtNota19, Me.txtFalta19, Me.txtNota20, Me.txtFalta20, Me.txtNota21, Me.txtFalta21, Me.txtNota22, Me.txtFalta22, Me.txtNota23, Me.txtFalta23, Me.txtNota24, Me.txtFalta24, Me.txtNota25, Me.txtFalta25, Me.txtNota26, Me.txtFalta26, Me.txtNota27, Me.txtFalta27, Me.txtNota28, Me.txtFalta28, Me.txtNota29, Me.txtFalta29, Me.txtNota30, Me.txtFalta30, Me.txtNota31, Me.txtFalta31, Me.txtNota32, Me.txtFalta32, Me.txtNota33, Me.txtFalta33, Me.txtNota34, Me.txtFalta34, Me.txtNota35, Me.txtFalta35, Me.txtNota36, Me.txtFalta36})
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel3.Style.Visible = True
        '
        'txtNota17
        '
        Me.txtNota17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota17.Name = "txtNota17"
        Me.txtNota17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota17.Style.Color = System.Drawing.Color.Black
        Me.txtNota17.Style.Font.Bold = True
        Me.txtNota17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta17
        '
        Me.txtFalta17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta17.Name = "txtFalta17"
        Me.txtFalta17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta17.Style.Color = System.Drawing.Color.Red
        Me.txtFalta17.Style.Font.Bold = True
        Me.txtFalta17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota18
        '
        Me.txtNota18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota18.Name = "txtNota18"
        Me.txtNota18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota18.Style.Color = System.Drawing.Color.Black
        Me.txtNota18.Style.Font.Bold = True
        Me.txtNota18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta18
        '
        Me.txtFalta18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta18.Name = "txtFalta18"
        Me.txtFalta18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta18.Style.Color = System.Drawing.Color.Red
        Me.txtFalta18.Style.Font.Bold = True
        Me.txtFalta18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota19
        '
        Me.txtNota19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota19.Name = "txtNota19"
        Me.txtNota19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota19.Style.Color = System.Drawing.Color.Black
        Me.txtNota19.Style.Font.Bold = True
        Me.txtNota19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta19
        '
        Me.txtFalta19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta19.Name = "txtFalta19"
        Me.txtFalta19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta19.Style.Color = System.Drawing.Color.Red
        Me.txtFalta19.Style.Font.Bold = True
        Me.txtFalta19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota20
        '
        Me.txtNota20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota20.Name = "txtNota20"
        Me.txtNota20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota20.Style.Color = System.Drawing.Color.Black
        Me.txtNota20.Style.Font.Bold = True
        Me.txtNota20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta20
        '
        Me.txtFalta20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta20.Name = "txtFalta20"
        Me.txtFalta20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta20.Style.Color = System.Drawing.Color.Red
        Me.txtFalta20.Style.Font.Bold = True
        Me.txtFalta20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota21
        '
        Me.txtNota21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota21.Name = "txtNota21"
        Me.txtNota21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota21.Style.Color = System.Drawing.Color.Black
        Me.txtNota21.Style.Font.Bold = True
        Me.txtNota21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta21
        '
        Me.txtFalta21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta21.Name = "txtFalta21"
        Me.txtFalta21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta21.Style.Color = System.Drawing.Color.Red
        Me.txtFalta21.Style.Font.Bold = True
        Me.txtFalta21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota22
        '
        Me.txtNota22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota22.Name = "txtNota22"
        Me.txtNota22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota22.Style.Color = System.Drawing.Color.Black
        Me.txtNota22.Style.Font.Bold = True
        Me.txtNota22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta22
        '
        Me.txtFalta22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta22.Name = "txtFalta22"
        Me.txtFalta22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta22.Style.Color = System.Drawing.Color.Red
        Me.txtFalta22.Style.Font.Bold = True
        Me.txtFalta22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota23
        '
        Me.txtNota23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota23.Name = "txtNota23"
        Me.txtNota23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota23.Style.Color = System.Drawing.Color.Black
        Me.txtNota23.Style.Font.Bold = True
        Me.txtNota23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta23
        '
        Me.txtFalta23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta23.Name = "txtFalta23"
        Me.txtFalta23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta23.Style.Color = System.Drawing.Color.Red
        Me.txtFalta23.Style.Font.Bold = True
        Me.txtFalta23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota24
        '
        Me.txtNota24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota24.Name = "txtNota24"
        Me.txtNota24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota24.Style.Color = System.Drawing.Color.Black
        Me.txtNota24.Style.Font.Bold = True
        Me.txtNota24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta24
        '
        Me.txtFalta24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta24.Name = "txtFalta24"
        Me.txtFalta24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta24.Style.Color = System.Drawing.Color.Red
        Me.txtFalta24.Style.Font.Bold = True
        Me.txtFalta24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNota25
        '
        Me.txtNota25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota25.Name = "txtNota25"
        Me.txtNota25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.txtNota25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota25.Style.Color = System.Drawing.Color.Black
        Me.txtNota25.Style.Font.Bold = True
        Me.txtNota25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNota25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFalta25
        '
        Me.txtFalta25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtFalta25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFalta25.Name = "txtFalta25"
        Me.txtFalta25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtFalta25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFalta25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFalta25.Style.Color = System.Drawing.Color.Red
        Me.txtFalta25.Style.Font.Bold = True
        Me.txtFalta25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFalta25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFalta25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle

    End Sub

End Class
