Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubSemestral
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart6()
        '
        'TextBox538
        '
        Me.TextBox538.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox538.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox538.Style.Color = System.Drawing.Color.Navy
        Me.TextBox538.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox538.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox538.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox538.StyleName = ""
        Me.TextBox538.Value = "2ºS"
        '
        'TextBox539
        '
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799991130828857R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox539.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox539.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox539.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox539.Style.Color = System.Drawing.Color.Navy
        Me.TextBox539.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox539.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox539.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox539.Value = "=Fields.Disciplina22"
        '
        'TextBox540
        '
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox540.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox540.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox540.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox540.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox540.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox540.Style.Color = System.Drawing.Color.Navy
        Me.TextBox540.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox540.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox540.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox540.Value = "C"
        '
        'TextBox541
        '
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox541.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox541.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox541.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox541.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox541.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox541.Style.Color = System.Drawing.Color.Navy
        Me.TextBox541.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox541.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox541.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox541.Value = "P"
        '
        'TextBox542
        '
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399998545646667R), Telerik.Reporting.Drawing.Unit.Cm(0.30020034313201904R))
        Me.TextBox542.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox542.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox542.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.Color = System.Drawing.Color.Navy
        Me.TextBox542.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox542.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox542.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox542.StyleName = ""
        Me.TextBox542.Value = "1ºS"
        '
        'TextBox543
        '
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox543.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox543.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox543.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox543.Style.Color = System.Drawing.Color.Navy
        Me.TextBox543.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox543.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox543.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox543.Value = "C"
        '
        'TextBox544
        '
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox544.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox544.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox544.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox544.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox544.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox544.Style.Color = System.Drawing.Color.Navy
        Me.TextBox544.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox544.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox544.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox544.Value = "P"
        '
        'TextBox545
        '
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox545.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox545.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox545.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.Color = System.Drawing.Color.Navy
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox545.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox545.StyleName = ""
        Me.TextBox545.Value = "2ºS"
        '
        'TextBox546
        '
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799991130828857R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox546.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox546.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox546.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox546.Style.Color = System.Drawing.Color.Navy
        Me.TextBox546.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox546.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox546.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox546.Value = "=Fields.Disciplina23"
        '
        'TextBox547
        '
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox547.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox547.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox547.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox547.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox547.Style.Color = System.Drawing.Color.Navy
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox547.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox547.Value = "C"
        '
        'TextBox548
        '
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox548.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox548.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox548.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox548.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox548.Style.Color = System.Drawing.Color.Navy
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox548.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox548.Value = "P"
        '
        'TextBox549
        '
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399998545646667R), Telerik.Reporting.Drawing.Unit.Cm(0.30020034313201904R))
        Me.TextBox549.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox549.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox549.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.Color = System.Drawing.Color.Navy
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox549.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox549.StyleName = ""
        Me.TextBox549.Value = "1ºS"
        '
        'TextBox550
        '
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox550.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox550.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox550.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox550.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox550.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox550.Style.Color = System.Drawing.Color.Navy
        Me.TextBox550.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox550.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox550.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox550.Value = "C"
        '
        'TextBox551
        '
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4200001657009125R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox551.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox551.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox551.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox551.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox551.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox551.Style.Color = System.Drawing.Color.Navy
        Me.TextBox551.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox551.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox551.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox551.Value = "P"
        '
        'TextBox552
        '
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399999141693115R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox552.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox552.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox552.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox552.Style.Color = System.Drawing.Color.Navy
        Me.TextBox552.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox552.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox552.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox552.StyleName = ""
        Me.TextBox552.Value = "2ºS"
        '
        'TextBox553
        '
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799992322921753R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox553.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox553.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox553.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox553.Style.Color = System.Drawing.Color.Navy
        Me.TextBox553.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox553.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox553.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox553.Value = "=Fields.Disciplina24"
        '
        'TextBox554
        '
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5034644603729248R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.TextBox554.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox554.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox554.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox554.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox554.Style.Color = System.Drawing.Color.Navy
        Me.TextBox554.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox554.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox554.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox554.StyleName = ""
        Me.TextBox554.Value = "N.º Proc."
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3, Me.TextBox414})
        Me.groupFooterSection.KeepTogether = False
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4978351593017578R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.519996166229248R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999951004981995R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999951004981995R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996590614319R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999974846839905R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5034644603729248R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4056946635246277R)))
        Me.Table3.Body.SetCellContent(0, 50, Me.TextBox415)
        Me.Table3.Body.SetCellContent(0, 33, Me.TextBox416)
        Me.Table3.Body.SetCellContent(0, 32, Me.TextBox417)
        Me.Table3.Body.SetCellContent(0, 31, Me.TextBox418)
        Me.Table3.Body.SetCellContent(0, 30, Me.TextBox419)
        Me.Table3.Body.SetCellContent(0, 29, Me.TextBox420)
        Me.Table3.Body.SetCellContent(0, 28, Me.TextBox421)
        Me.Table3.Body.SetCellContent(0, 27, Me.TextBox422)
        Me.Table3.Body.SetCellContent(0, 26, Me.TextBox423)
        Me.Table3.Body.SetCellContent(0, 25, Me.TextBox424)
        Me.Table3.Body.SetCellContent(0, 24, Me.TextBox425)
        Me.Table3.Body.SetCellContent(0, 23, Me.TextBox426)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox427)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox428)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox429)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox430)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox431)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox432)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox433)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox434)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox435)
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox436)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox437)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox438)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox439)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox440)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox441)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox442)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox443)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox444)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox445)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox446)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox447)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox448)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox449)
        Me.Table3.Body.SetCellContent(0, 34, Me.TextBox450)
        Me.Table3.Body.SetCellContent(0, 35, Me.TextBox451)
        Me.Table3.Body.SetCellContent(0, 36, Me.TextBox452)
        Me.Table3.Body.SetCellContent(0, 37, Me.TextBox453)
        Me.Table3.Body.SetCellContent(0, 38, Me.TextBox454)
        Me.Table3.Body.SetCellContent(0, 39, Me.TextBox455)
        Me.Table3.Body.SetCellContent(0, 40, Me.TextBox456)
        Me.Table3.Body.SetCellContent(0, 41, Me.TextBox457)
        Me.Table3.Body.SetCellContent(0, 42, Me.TextBox458)
        Me.Table3.Body.SetCellContent(0, 43, Me.TextBox459)
        Me.Table3.Body.SetCellContent(0, 44, Me.TextBox460)
        Me.Table3.Body.SetCellContent(0, 45, Me.TextBox461)
        Me.Table3.Body.SetCellContent(0, 46, Me.TextBox462)
        Me.Table3.Body.SetCellContent(0, 47, Me.TextBox463)
        Me.Table3.Body.SetCellContent(0, 48, Me.TextBox464)
        Me.Table3.Body.SetCellContent(0, 49, Me.TextBox465)
    End Sub
End Class
End Namespace
